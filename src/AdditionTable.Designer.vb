<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdditionTable
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdditionTable))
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
        Me.Button118 = New System.Windows.Forms.Button()
        Me.Button119 = New System.Windows.Forms.Button()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.Button125 = New System.Windows.Forms.Button()
        Me.Button126 = New System.Windows.Forms.Button()
        Me.Button127 = New System.Windows.Forms.Button()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.Button130 = New System.Windows.Forms.Button()
        Me.Button131 = New System.Windows.Forms.Button()
        Me.Button132 = New System.Windows.Forms.Button()
        Me.Button133 = New System.Windows.Forms.Button()
        Me.Button134 = New System.Windows.Forms.Button()
        Me.Button135 = New System.Windows.Forms.Button()
        Me.Button136 = New System.Windows.Forms.Button()
        Me.Button137 = New System.Windows.Forms.Button()
        Me.Button138 = New System.Windows.Forms.Button()
        Me.Button139 = New System.Windows.Forms.Button()
        Me.Button140 = New System.Windows.Forms.Button()
        Me.Button141 = New System.Windows.Forms.Button()
        Me.Button142 = New System.Windows.Forms.Button()
        Me.Button143 = New System.Windows.Forms.Button()
        Me.Button144 = New System.Windows.Forms.Button()
        Me.Button145 = New System.Windows.Forms.Button()
        Me.Button146 = New System.Windows.Forms.Button()
        Me.Button147 = New System.Windows.Forms.Button()
        Me.Button148 = New System.Windows.Forms.Button()
        Me.Button149 = New System.Windows.Forms.Button()
        Me.Button150 = New System.Windows.Forms.Button()
        Me.Button151 = New System.Windows.Forms.Button()
        Me.Button152 = New System.Windows.Forms.Button()
        Me.Button153 = New System.Windows.Forms.Button()
        Me.Button154 = New System.Windows.Forms.Button()
        Me.Button155 = New System.Windows.Forms.Button()
        Me.Button156 = New System.Windows.Forms.Button()
        Me.Button157 = New System.Windows.Forms.Button()
        Me.Button158 = New System.Windows.Forms.Button()
        Me.Button159 = New System.Windows.Forms.Button()
        Me.Button160 = New System.Windows.Forms.Button()
        Me.Button161 = New System.Windows.Forms.Button()
        Me.Button162 = New System.Windows.Forms.Button()
        Me.Button163 = New System.Windows.Forms.Button()
        Me.Button164 = New System.Windows.Forms.Button()
        Me.Button165 = New System.Windows.Forms.Button()
        Me.Button166 = New System.Windows.Forms.Button()
        Me.Button167 = New System.Windows.Forms.Button()
        Me.Button168 = New System.Windows.Forms.Button()
        Me.Button169 = New System.Windows.Forms.Button()
        Me.Button170 = New System.Windows.Forms.Button()
        Me.Button171 = New System.Windows.Forms.Button()
        Me.Button172 = New System.Windows.Forms.Button()
        Me.Button173 = New System.Windows.Forms.Button()
        Me.Button174 = New System.Windows.Forms.Button()
        Me.Button175 = New System.Windows.Forms.Button()
        Me.Button176 = New System.Windows.Forms.Button()
        Me.Button177 = New System.Windows.Forms.Button()
        Me.Button178 = New System.Windows.Forms.Button()
        Me.Button179 = New System.Windows.Forms.Button()
        Me.Button180 = New System.Windows.Forms.Button()
        Me.Button181 = New System.Windows.Forms.Button()
        Me.Button182 = New System.Windows.Forms.Button()
        Me.Button183 = New System.Windows.Forms.Button()
        Me.Button184 = New System.Windows.Forms.Button()
        Me.Button185 = New System.Windows.Forms.Button()
        Me.Button186 = New System.Windows.Forms.Button()
        Me.Button187 = New System.Windows.Forms.Button()
        Me.Button188 = New System.Windows.Forms.Button()
        Me.Button189 = New System.Windows.Forms.Button()
        Me.Button190 = New System.Windows.Forms.Button()
        Me.Button191 = New System.Windows.Forms.Button()
        Me.Button192 = New System.Windows.Forms.Button()
        Me.Button193 = New System.Windows.Forms.Button()
        Me.Button194 = New System.Windows.Forms.Button()
        Me.Button195 = New System.Windows.Forms.Button()
        Me.Button196 = New System.Windows.Forms.Button()
        Me.Button197 = New System.Windows.Forms.Button()
        Me.Button198 = New System.Windows.Forms.Button()
        Me.Button199 = New System.Windows.Forms.Button()
        Me.Button200 = New System.Windows.Forms.Button()
        Me.Button201 = New System.Windows.Forms.Button()
        Me.Button202 = New System.Windows.Forms.Button()
        Me.Button203 = New System.Windows.Forms.Button()
        Me.Button204 = New System.Windows.Forms.Button()
        Me.Button205 = New System.Windows.Forms.Button()
        Me.Button206 = New System.Windows.Forms.Button()
        Me.Button207 = New System.Windows.Forms.Button()
        Me.Button208 = New System.Windows.Forms.Button()
        Me.Button209 = New System.Windows.Forms.Button()
        Me.Button210 = New System.Windows.Forms.Button()
        Me.Button211 = New System.Windows.Forms.Button()
        Me.Button212 = New System.Windows.Forms.Button()
        Me.Button213 = New System.Windows.Forms.Button()
        Me.Button214 = New System.Windows.Forms.Button()
        Me.Button215 = New System.Windows.Forms.Button()
        Me.Button216 = New System.Windows.Forms.Button()
        Me.Button217 = New System.Windows.Forms.Button()
        Me.Button218 = New System.Windows.Forms.Button()
        Me.Button219 = New System.Windows.Forms.Button()
        Me.Button220 = New System.Windows.Forms.Button()
        Me.Button221 = New System.Windows.Forms.Button()
        Me.Button222 = New System.Windows.Forms.Button()
        Me.Button223 = New System.Windows.Forms.Button()
        Me.Button224 = New System.Windows.Forms.Button()
        Me.Button225 = New System.Windows.Forms.Button()
        Me.Button226 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Yellow
        Me.Button1.Location = New System.Drawing.Point(147, 40)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(43, 33)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Aqua
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(588, 197)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(43, 33)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "11"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Yellow
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(343, 237)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(43, 36)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "7"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.OrangeRed
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(294, 237)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(43, 36)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "6"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.BurlyWood
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(245, 237)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(43, 36)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Fuchsia
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(196, 237)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(43, 36)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "4"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Yellow
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(392, 195)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(43, 36)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.OrangeRed
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(343, 196)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(43, 36)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "6"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.BurlyWood
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(294, 196)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(43, 36)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "5"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Fuchsia
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(245, 195)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(43, 36)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "4"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(196, 195)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(43, 36)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "3"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Red
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(147, 237)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(43, 36)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "4"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Red
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(147, 195)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(43, 36)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "3"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Chocolate
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(539, 157)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(43, 33)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "9"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Lime
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(539, 118)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(43, 33)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "8"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Yellow
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(539, 79)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(43, 33)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "7"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Orchid
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(441, 279)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(43, 36)
        Me.Button17.TabIndex = 16
        Me.Button17.Text = "10"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Chocolate
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(392, 279)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(43, 36)
        Me.Button18.TabIndex = 17
        Me.Button18.Text = "9"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Lime
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(343, 279)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(43, 36)
        Me.Button19.TabIndex = 18
        Me.Button19.Text = "8"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Yellow
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(294, 279)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(43, 36)
        Me.Button20.TabIndex = 19
        Me.Button20.Text = "7"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.OrangeRed
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(245, 279)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(43, 36)
        Me.Button21.TabIndex = 20
        Me.Button21.Text = "6"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.BurlyWood
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(196, 279)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(43, 36)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "5"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Red
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(147, 279)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(43, 36)
        Me.Button23.TabIndex = 22
        Me.Button23.Text = "5"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Aqua
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(539, 237)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(43, 36)
        Me.Button24.TabIndex = 23
        Me.Button24.Text = "11"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Orchid
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(490, 235)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(43, 38)
        Me.Button25.TabIndex = 24
        Me.Button25.Text = "10"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Orchid
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(539, 195)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(43, 36)
        Me.Button26.TabIndex = 25
        Me.Button26.Text = "10"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Chocolate
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(490, 195)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(43, 36)
        Me.Button27.TabIndex = 26
        Me.Button27.Text = "9"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Chocolate
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(441, 237)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(43, 36)
        Me.Button28.TabIndex = 27
        Me.Button28.Text = "9"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Lime
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(441, 195)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(43, 36)
        Me.Button29.TabIndex = 28
        Me.Button29.Text = "8"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Lime
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(392, 237)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(43, 36)
        Me.Button30.TabIndex = 29
        Me.Button30.Text = "8"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Yellow
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(490, 118)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(43, 33)
        Me.Button31.TabIndex = 30
        Me.Button31.Text = "7"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Lime
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(490, 157)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(43, 33)
        Me.Button32.TabIndex = 31
        Me.Button32.Text = "8"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.DeepPink
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(588, 237)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(43, 36)
        Me.Button33.TabIndex = 32
        Me.Button33.Text = "12"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Gold
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(539, 399)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(43, 33)
        Me.Button34.TabIndex = 33
        Me.Button34.Text = "15"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.DeepPink
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(539, 279)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(43, 36)
        Me.Button35.TabIndex = 34
        Me.Button35.Text = "12"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Aqua
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.Location = New System.Drawing.Point(490, 279)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(43, 36)
        Me.Button36.TabIndex = 35
        Me.Button36.Text = "11"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.OrangeRed
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.Location = New System.Drawing.Point(490, 79)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(43, 33)
        Me.Button37.TabIndex = 36
        Me.Button37.Text = "6"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Yellow
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.Location = New System.Drawing.Point(441, 157)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(43, 33)
        Me.Button38.TabIndex = 37
        Me.Button38.Text = "7"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.OrangeRed
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.Location = New System.Drawing.Point(392, 157)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(43, 33)
        Me.Button39.TabIndex = 38
        Me.Button39.Text = "6"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.BurlyWood
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(343, 157)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(43, 33)
        Me.Button40.TabIndex = 39
        Me.Button40.Text = "5"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.OrangeRed
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.Location = New System.Drawing.Point(441, 118)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(43, 33)
        Me.Button41.TabIndex = 40
        Me.Button41.Text = "6"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Fuchsia
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.Location = New System.Drawing.Point(294, 157)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(43, 33)
        Me.Button42.TabIndex = 41
        Me.Button42.Text = "4"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.BurlyWood
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.Location = New System.Drawing.Point(441, 79)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(43, 33)
        Me.Button43.TabIndex = 42
        Me.Button43.Text = "5"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.Location = New System.Drawing.Point(245, 157)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(43, 33)
        Me.Button44.TabIndex = 43
        Me.Button44.Text = "3"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.Location = New System.Drawing.Point(196, 157)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(43, 33)
        Me.Button45.TabIndex = 44
        Me.Button45.Text = "2"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Red
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Location = New System.Drawing.Point(147, 157)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(43, 33)
        Me.Button46.TabIndex = 45
        Me.Button46.Text = "2"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.BurlyWood
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.Location = New System.Drawing.Point(392, 118)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(43, 33)
        Me.Button47.TabIndex = 46
        Me.Button47.Text = "5"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Fuchsia
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.Location = New System.Drawing.Point(392, 79)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(43, 33)
        Me.Button48.TabIndex = 47
        Me.Button48.Text = "4"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Red
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.Location = New System.Drawing.Point(147, 118)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(43, 33)
        Me.Button49.TabIndex = 48
        Me.Button49.Text = "1"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Red
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.Location = New System.Drawing.Point(147, 79)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(43, 33)
        Me.Button50.TabIndex = 49
        Me.Button50.Text = "0"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Fuchsia
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.Location = New System.Drawing.Point(343, 118)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(43, 33)
        Me.Button51.TabIndex = 50
        Me.Button51.Text = "4"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.Location = New System.Drawing.Point(343, 79)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(43, 33)
        Me.Button52.TabIndex = 51
        Me.Button52.Text = "3"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.Location = New System.Drawing.Point(196, 118)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(43, 33)
        Me.Button53.TabIndex = 52
        Me.Button53.Text = "1"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.LightPink
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.Location = New System.Drawing.Point(196, 79)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(43, 33)
        Me.Button54.TabIndex = 53
        Me.Button54.Text = "0"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.Location = New System.Drawing.Point(245, 118)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(43, 33)
        Me.Button55.TabIndex = 54
        Me.Button55.Text = "2"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.Location = New System.Drawing.Point(245, 79)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(43, 33)
        Me.Button56.TabIndex = 55
        Me.Button56.Text = "1"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.LavenderBlush
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.Location = New System.Drawing.Point(294, 118)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(43, 33)
        Me.Button57.TabIndex = 56
        Me.Button57.Text = "3"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.Location = New System.Drawing.Point(294, 79)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(43, 33)
        Me.Button58.TabIndex = 57
        Me.Button58.Text = "2"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.Red
        Me.Button59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.Location = New System.Drawing.Point(539, 40)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(43, 33)
        Me.Button59.TabIndex = 58
        Me.Button59.Text = "7"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.Red
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.Location = New System.Drawing.Point(490, 40)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(43, 33)
        Me.Button60.TabIndex = 59
        Me.Button60.Text = "6"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.Red
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.Location = New System.Drawing.Point(441, 40)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(43, 33)
        Me.Button61.TabIndex = 60
        Me.Button61.Text = "5"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.Red
        Me.Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.Location = New System.Drawing.Point(392, 40)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(43, 33)
        Me.Button62.TabIndex = 61
        Me.Button62.Text = "4"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.Red
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.Location = New System.Drawing.Point(343, 40)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(43, 33)
        Me.Button63.TabIndex = 62
        Me.Button63.Text = "3"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.Red
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.Location = New System.Drawing.Point(294, 40)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(43, 33)
        Me.Button64.TabIndex = 63
        Me.Button64.Text = "2"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.Red
        Me.Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.Location = New System.Drawing.Point(245, 40)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(43, 33)
        Me.Button65.TabIndex = 64
        Me.Button65.Text = "1"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.Red
        Me.Button66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.Location = New System.Drawing.Point(196, 40)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(43, 33)
        Me.Button66.TabIndex = 65
        Me.Button66.Text = "0"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.Orchid
        Me.Button67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.Location = New System.Drawing.Point(588, 157)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(43, 33)
        Me.Button67.TabIndex = 66
        Me.Button67.Text = "10"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.Chocolate
        Me.Button68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.Location = New System.Drawing.Point(588, 118)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(43, 33)
        Me.Button68.TabIndex = 67
        Me.Button68.Text = "9"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.Lime
        Me.Button69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.Location = New System.Drawing.Point(588, 79)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(43, 33)
        Me.Button69.TabIndex = 68
        Me.Button69.Text = "8"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.Red
        Me.Button70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.Location = New System.Drawing.Point(588, 40)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(43, 33)
        Me.Button70.TabIndex = 69
        Me.Button70.Text = "8"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.MediumPurple
        Me.Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.Location = New System.Drawing.Point(490, 399)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(43, 33)
        Me.Button71.TabIndex = 70
        Me.Button71.Text = "14"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.SpringGreen
        Me.Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.Location = New System.Drawing.Point(441, 399)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(43, 33)
        Me.Button72.TabIndex = 71
        Me.Button72.Text = "13"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.DeepPink
        Me.Button73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.Location = New System.Drawing.Point(392, 399)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(43, 33)
        Me.Button73.TabIndex = 72
        Me.Button73.Text = "12"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.Aqua
        Me.Button74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.Location = New System.Drawing.Point(343, 399)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(43, 33)
        Me.Button74.TabIndex = 73
        Me.Button74.Text = "11"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.Orchid
        Me.Button75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.Location = New System.Drawing.Point(294, 399)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(43, 33)
        Me.Button75.TabIndex = 74
        Me.Button75.Text = "10"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.Chocolate
        Me.Button76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.Location = New System.Drawing.Point(245, 399)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(43, 33)
        Me.Button76.TabIndex = 75
        Me.Button76.Text = "9"
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.Lime
        Me.Button77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.Location = New System.Drawing.Point(196, 399)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(43, 33)
        Me.Button77.TabIndex = 76
        Me.Button77.Text = "8"
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Red
        Me.Button78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.Location = New System.Drawing.Point(147, 399)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(43, 33)
        Me.Button78.TabIndex = 77
        Me.Button78.Text = "8"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.MediumPurple
        Me.Button79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.Location = New System.Drawing.Point(539, 360)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(43, 33)
        Me.Button79.TabIndex = 78
        Me.Button79.Text = "14"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.SpringGreen
        Me.Button80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.Location = New System.Drawing.Point(490, 360)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(43, 33)
        Me.Button80.TabIndex = 79
        Me.Button80.Text = "13"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.DeepPink
        Me.Button81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.Location = New System.Drawing.Point(441, 360)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(43, 33)
        Me.Button81.TabIndex = 80
        Me.Button81.Text = "12"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.Aqua
        Me.Button82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.Location = New System.Drawing.Point(392, 360)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(43, 33)
        Me.Button82.TabIndex = 81
        Me.Button82.Text = "11"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.Chocolate
        Me.Button84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.Location = New System.Drawing.Point(294, 360)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(43, 33)
        Me.Button84.TabIndex = 83
        Me.Button84.Text = "9"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.Lime
        Me.Button85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.Location = New System.Drawing.Point(245, 360)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(43, 33)
        Me.Button85.TabIndex = 84
        Me.Button85.Text = "8"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Yellow
        Me.Button86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.Location = New System.Drawing.Point(196, 360)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(43, 33)
        Me.Button86.TabIndex = 85
        Me.Button86.Text = "7"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.Red
        Me.Button87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.Location = New System.Drawing.Point(147, 360)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(43, 33)
        Me.Button87.TabIndex = 86
        Me.Button87.Text = "7"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.SpringGreen
        Me.Button88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.Location = New System.Drawing.Point(539, 321)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(43, 33)
        Me.Button88.TabIndex = 87
        Me.Button88.Text = "13"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.DeepPink
        Me.Button89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.Location = New System.Drawing.Point(490, 321)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(43, 33)
        Me.Button89.TabIndex = 88
        Me.Button89.Text = "12"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.Aqua
        Me.Button90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button90.Location = New System.Drawing.Point(441, 321)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(43, 33)
        Me.Button90.TabIndex = 89
        Me.Button90.Text = "11"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.Orchid
        Me.Button91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button91.Location = New System.Drawing.Point(392, 321)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(43, 33)
        Me.Button91.TabIndex = 90
        Me.Button91.Text = "10"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.Chocolate
        Me.Button92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button92.Location = New System.Drawing.Point(343, 321)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(43, 33)
        Me.Button92.TabIndex = 91
        Me.Button92.Text = "9"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.Lime
        Me.Button93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button93.Location = New System.Drawing.Point(294, 321)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(43, 33)
        Me.Button93.TabIndex = 92
        Me.Button93.Text = "8"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.Yellow
        Me.Button94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button94.Location = New System.Drawing.Point(245, 321)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(43, 33)
        Me.Button94.TabIndex = 93
        Me.Button94.Text = "7"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.OrangeRed
        Me.Button95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button95.Location = New System.Drawing.Point(196, 321)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(43, 33)
        Me.Button95.TabIndex = 94
        Me.Button95.Text = "6"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.Red
        Me.Button96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button96.Location = New System.Drawing.Point(147, 321)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(43, 33)
        Me.Button96.TabIndex = 95
        Me.Button96.Text = "6"
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.MediumPurple
        Me.Button97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button97.Location = New System.Drawing.Point(588, 321)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(43, 33)
        Me.Button97.TabIndex = 99
        Me.Button97.Text = "14"
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.Gold
        Me.Button98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button98.Location = New System.Drawing.Point(588, 360)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(43, 33)
        Me.Button98.TabIndex = 98
        Me.Button98.Text = "15"
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.SpringGreen
        Me.Button99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button99.Location = New System.Drawing.Point(588, 279)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(43, 36)
        Me.Button99.TabIndex = 97
        Me.Button99.Text = "13"
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.Blue
        Me.Button100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button100.Location = New System.Drawing.Point(588, 399)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(43, 33)
        Me.Button100.TabIndex = 96
        Me.Button100.Text = "16"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Gold
        Me.Button101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button101.Location = New System.Drawing.Point(637, 321)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(43, 33)
        Me.Button101.TabIndex = 109
        Me.Button101.Text = "15"
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.Blue
        Me.Button102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button102.Location = New System.Drawing.Point(637, 360)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(43, 33)
        Me.Button102.TabIndex = 108
        Me.Button102.Text = "16"
        Me.Button102.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.MediumPurple
        Me.Button103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button103.Location = New System.Drawing.Point(637, 279)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(43, 36)
        Me.Button103.TabIndex = 107
        Me.Button103.Text = "14"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.Violet
        Me.Button104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button104.Location = New System.Drawing.Point(637, 399)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(43, 33)
        Me.Button104.TabIndex = 106
        Me.Button104.Text = "17"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.Red
        Me.Button105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button105.Location = New System.Drawing.Point(637, 40)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(43, 33)
        Me.Button105.TabIndex = 105
        Me.Button105.Text = "9"
        Me.Button105.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.Chocolate
        Me.Button106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button106.Location = New System.Drawing.Point(637, 79)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(43, 33)
        Me.Button106.TabIndex = 104
        Me.Button106.Text = "9"
        Me.Button106.UseVisualStyleBackColor = False
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.Orchid
        Me.Button107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button107.Location = New System.Drawing.Point(637, 118)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(43, 33)
        Me.Button107.TabIndex = 103
        Me.Button107.Text = "10"
        Me.Button107.UseVisualStyleBackColor = False
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.Aqua
        Me.Button108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button108.Location = New System.Drawing.Point(637, 157)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(43, 33)
        Me.Button108.TabIndex = 102
        Me.Button108.Text = "11"
        Me.Button108.UseVisualStyleBackColor = False
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.SpringGreen
        Me.Button109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button109.Location = New System.Drawing.Point(637, 237)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(43, 36)
        Me.Button109.TabIndex = 101
        Me.Button109.Text = "13"
        Me.Button109.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.DeepPink
        Me.Button110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button110.Location = New System.Drawing.Point(637, 197)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(43, 33)
        Me.Button110.TabIndex = 100
        Me.Button110.Text = "12"
        Me.Button110.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.Blue
        Me.Button111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button111.Location = New System.Drawing.Point(686, 321)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(43, 33)
        Me.Button111.TabIndex = 119
        Me.Button111.Text = "16"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.Violet
        Me.Button112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button112.Location = New System.Drawing.Point(686, 360)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(43, 33)
        Me.Button112.TabIndex = 118
        Me.Button112.Text = "17"
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.Gold
        Me.Button113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button113.Location = New System.Drawing.Point(686, 279)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(43, 36)
        Me.Button113.TabIndex = 117
        Me.Button113.Text = "15"
        Me.Button113.UseVisualStyleBackColor = False
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.Crimson
        Me.Button114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button114.Location = New System.Drawing.Point(686, 399)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(43, 33)
        Me.Button114.TabIndex = 116
        Me.Button114.Text = "18"
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.Red
        Me.Button115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button115.Location = New System.Drawing.Point(686, 40)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(43, 33)
        Me.Button115.TabIndex = 115
        Me.Button115.Text = "10"
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.Orchid
        Me.Button116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button116.Location = New System.Drawing.Point(686, 79)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(43, 33)
        Me.Button116.TabIndex = 114
        Me.Button116.Text = "10"
        Me.Button116.UseVisualStyleBackColor = False
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.Color.Aqua
        Me.Button117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button117.Location = New System.Drawing.Point(686, 118)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(43, 33)
        Me.Button117.TabIndex = 113
        Me.Button117.Text = "11"
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.DeepPink
        Me.Button118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button118.Location = New System.Drawing.Point(686, 157)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(43, 33)
        Me.Button118.TabIndex = 112
        Me.Button118.Text = "12"
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Button119
        '
        Me.Button119.BackColor = System.Drawing.Color.MediumPurple
        Me.Button119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button119.Location = New System.Drawing.Point(686, 237)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(43, 36)
        Me.Button119.TabIndex = 111
        Me.Button119.Text = "14"
        Me.Button119.UseVisualStyleBackColor = False
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.SpringGreen
        Me.Button120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button120.Location = New System.Drawing.Point(686, 197)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(43, 33)
        Me.Button120.TabIndex = 110
        Me.Button120.Text = "13"
        Me.Button120.UseVisualStyleBackColor = False
        '
        'Button121
        '
        Me.Button121.BackColor = System.Drawing.Color.Violet
        Me.Button121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button121.Location = New System.Drawing.Point(735, 321)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(43, 33)
        Me.Button121.TabIndex = 129
        Me.Button121.Text = "17"
        Me.Button121.UseVisualStyleBackColor = False
        '
        'Button122
        '
        Me.Button122.BackColor = System.Drawing.Color.Crimson
        Me.Button122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button122.Location = New System.Drawing.Point(735, 360)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(43, 33)
        Me.Button122.TabIndex = 128
        Me.Button122.Text = "18"
        Me.Button122.UseVisualStyleBackColor = False
        '
        'Button123
        '
        Me.Button123.BackColor = System.Drawing.Color.Blue
        Me.Button123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button123.Location = New System.Drawing.Point(735, 279)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(43, 36)
        Me.Button123.TabIndex = 127
        Me.Button123.Text = "16"
        Me.Button123.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Me.Button124.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button124.Location = New System.Drawing.Point(735, 399)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(43, 33)
        Me.Button124.TabIndex = 126
        Me.Button124.Text = "19"
        Me.Button124.UseVisualStyleBackColor = False
        '
        'Button125
        '
        Me.Button125.BackColor = System.Drawing.Color.Red
        Me.Button125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button125.Location = New System.Drawing.Point(735, 40)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(43, 33)
        Me.Button125.TabIndex = 125
        Me.Button125.Text = "11"
        Me.Button125.UseVisualStyleBackColor = False
        '
        'Button126
        '
        Me.Button126.BackColor = System.Drawing.Color.Aqua
        Me.Button126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button126.Location = New System.Drawing.Point(735, 79)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(43, 33)
        Me.Button126.TabIndex = 124
        Me.Button126.Text = "11"
        Me.Button126.UseVisualStyleBackColor = False
        '
        'Button127
        '
        Me.Button127.BackColor = System.Drawing.Color.DeepPink
        Me.Button127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button127.Location = New System.Drawing.Point(735, 118)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(43, 33)
        Me.Button127.TabIndex = 123
        Me.Button127.Text = "12"
        Me.Button127.UseVisualStyleBackColor = False
        '
        'Button128
        '
        Me.Button128.BackColor = System.Drawing.Color.SpringGreen
        Me.Button128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button128.Location = New System.Drawing.Point(735, 157)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(43, 33)
        Me.Button128.TabIndex = 122
        Me.Button128.Text = "13"
        Me.Button128.UseVisualStyleBackColor = False
        '
        'Button129
        '
        Me.Button129.BackColor = System.Drawing.Color.Gold
        Me.Button129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button129.Location = New System.Drawing.Point(735, 237)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(43, 36)
        Me.Button129.TabIndex = 121
        Me.Button129.Text = "15"
        Me.Button129.UseVisualStyleBackColor = False
        '
        'Button130
        '
        Me.Button130.BackColor = System.Drawing.Color.MediumPurple
        Me.Button130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button130.Location = New System.Drawing.Point(735, 197)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(43, 33)
        Me.Button130.TabIndex = 120
        Me.Button130.Text = "14"
        Me.Button130.UseVisualStyleBackColor = False
        '
        'Button131
        '
        Me.Button131.BackColor = System.Drawing.Color.Plum
        Me.Button131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button131.Location = New System.Drawing.Point(735, 438)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(43, 33)
        Me.Button131.TabIndex = 168
        Me.Button131.Text = "20"
        Me.Button131.UseVisualStyleBackColor = False
        '
        'Button132
        '
        Me.Button132.BackColor = System.Drawing.Color.HotPink
        Me.Button132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button132.Location = New System.Drawing.Point(735, 477)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(43, 33)
        Me.Button132.TabIndex = 167
        Me.Button132.Text = "21"
        Me.Button132.UseVisualStyleBackColor = False
        '
        'Button133
        '
        Me.Button133.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Button133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button133.Location = New System.Drawing.Point(735, 516)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(43, 33)
        Me.Button133.TabIndex = 166
        Me.Button133.Text = "22"
        Me.Button133.UseVisualStyleBackColor = False
        '
        'Button134
        '
        Me.Button134.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button134.Location = New System.Drawing.Point(686, 438)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(43, 33)
        Me.Button134.TabIndex = 165
        Me.Button134.Text = "19"
        Me.Button134.UseVisualStyleBackColor = False
        '
        'Button135
        '
        Me.Button135.BackColor = System.Drawing.Color.Plum
        Me.Button135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button135.Location = New System.Drawing.Point(686, 477)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(43, 33)
        Me.Button135.TabIndex = 164
        Me.Button135.Text = "20"
        Me.Button135.UseVisualStyleBackColor = False
        '
        'Button136
        '
        Me.Button136.BackColor = System.Drawing.Color.HotPink
        Me.Button136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button136.Location = New System.Drawing.Point(686, 516)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(43, 33)
        Me.Button136.TabIndex = 163
        Me.Button136.Text = "21"
        Me.Button136.UseVisualStyleBackColor = False
        '
        'Button137
        '
        Me.Button137.BackColor = System.Drawing.Color.Crimson
        Me.Button137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button137.Location = New System.Drawing.Point(637, 438)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(43, 33)
        Me.Button137.TabIndex = 162
        Me.Button137.Text = "18"
        Me.Button137.UseVisualStyleBackColor = False
        '
        'Button138
        '
        Me.Button138.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button138.Location = New System.Drawing.Point(637, 477)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(43, 33)
        Me.Button138.TabIndex = 161
        Me.Button138.Text = "19"
        Me.Button138.UseVisualStyleBackColor = False
        '
        'Button139
        '
        Me.Button139.BackColor = System.Drawing.Color.Plum
        Me.Button139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button139.Location = New System.Drawing.Point(637, 516)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(43, 33)
        Me.Button139.TabIndex = 160
        Me.Button139.Text = "20"
        Me.Button139.UseVisualStyleBackColor = False
        '
        'Button140
        '
        Me.Button140.BackColor = System.Drawing.Color.Violet
        Me.Button140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button140.Location = New System.Drawing.Point(588, 438)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(43, 33)
        Me.Button140.TabIndex = 159
        Me.Button140.Text = "17"
        Me.Button140.UseVisualStyleBackColor = False
        '
        'Button141
        '
        Me.Button141.BackColor = System.Drawing.Color.Crimson
        Me.Button141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button141.Location = New System.Drawing.Point(588, 477)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(43, 33)
        Me.Button141.TabIndex = 158
        Me.Button141.Text = "18"
        Me.Button141.UseVisualStyleBackColor = False
        '
        'Button142
        '
        Me.Button142.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button142.Location = New System.Drawing.Point(588, 516)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(43, 33)
        Me.Button142.TabIndex = 157
        Me.Button142.Text = "19"
        Me.Button142.UseVisualStyleBackColor = False
        '
        'Button143
        '
        Me.Button143.BackColor = System.Drawing.Color.Chocolate
        Me.Button143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button143.Location = New System.Drawing.Point(196, 438)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(43, 33)
        Me.Button143.TabIndex = 156
        Me.Button143.Text = "9"
        Me.Button143.UseVisualStyleBackColor = False
        '
        'Button144
        '
        Me.Button144.BackColor = System.Drawing.Color.Orchid
        Me.Button144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button144.Location = New System.Drawing.Point(245, 438)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(43, 33)
        Me.Button144.TabIndex = 155
        Me.Button144.Text = "10"
        Me.Button144.UseVisualStyleBackColor = False
        '
        'Button145
        '
        Me.Button145.BackColor = System.Drawing.Color.Aqua
        Me.Button145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button145.Location = New System.Drawing.Point(294, 438)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(43, 33)
        Me.Button145.TabIndex = 154
        Me.Button145.Text = "11"
        Me.Button145.UseVisualStyleBackColor = False
        '
        'Button146
        '
        Me.Button146.BackColor = System.Drawing.Color.DeepPink
        Me.Button146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button146.Location = New System.Drawing.Point(343, 438)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(43, 33)
        Me.Button146.TabIndex = 153
        Me.Button146.Text = "12"
        Me.Button146.UseVisualStyleBackColor = False
        '
        'Button147
        '
        Me.Button147.BackColor = System.Drawing.Color.SpringGreen
        Me.Button147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button147.Location = New System.Drawing.Point(392, 438)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(43, 33)
        Me.Button147.TabIndex = 152
        Me.Button147.Text = "13"
        Me.Button147.UseVisualStyleBackColor = False
        '
        'Button148
        '
        Me.Button148.BackColor = System.Drawing.Color.MediumPurple
        Me.Button148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button148.Location = New System.Drawing.Point(441, 438)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(43, 33)
        Me.Button148.TabIndex = 151
        Me.Button148.Text = "14"
        Me.Button148.UseVisualStyleBackColor = False
        '
        'Button149
        '
        Me.Button149.BackColor = System.Drawing.Color.Gold
        Me.Button149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button149.Location = New System.Drawing.Point(490, 438)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(43, 33)
        Me.Button149.TabIndex = 150
        Me.Button149.Text = "15"
        Me.Button149.UseVisualStyleBackColor = False
        '
        'Button150
        '
        Me.Button150.BackColor = System.Drawing.Color.Blue
        Me.Button150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button150.Location = New System.Drawing.Point(539, 438)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(43, 33)
        Me.Button150.TabIndex = 149
        Me.Button150.Text = "16"
        Me.Button150.UseVisualStyleBackColor = False
        '
        'Button151
        '
        Me.Button151.BackColor = System.Drawing.Color.DeepPink
        Me.Button151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button151.Location = New System.Drawing.Point(294, 477)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(43, 33)
        Me.Button151.TabIndex = 148
        Me.Button151.Text = "12"
        Me.Button151.UseVisualStyleBackColor = False
        '
        'Button152
        '
        Me.Button152.BackColor = System.Drawing.Color.SpringGreen
        Me.Button152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button152.Location = New System.Drawing.Point(294, 516)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(43, 33)
        Me.Button152.TabIndex = 147
        Me.Button152.Text = "13"
        Me.Button152.UseVisualStyleBackColor = False
        '
        'Button153
        '
        Me.Button153.BackColor = System.Drawing.Color.Aqua
        Me.Button153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button153.Location = New System.Drawing.Point(245, 477)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(43, 33)
        Me.Button153.TabIndex = 146
        Me.Button153.Text = "11"
        Me.Button153.UseVisualStyleBackColor = False
        '
        'Button154
        '
        Me.Button154.BackColor = System.Drawing.Color.DeepPink
        Me.Button154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button154.Location = New System.Drawing.Point(245, 516)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(43, 33)
        Me.Button154.TabIndex = 145
        Me.Button154.Text = "12"
        Me.Button154.UseVisualStyleBackColor = False
        '
        'Button155
        '
        Me.Button155.BackColor = System.Drawing.Color.Orchid
        Me.Button155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button155.Location = New System.Drawing.Point(196, 477)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(43, 33)
        Me.Button155.TabIndex = 144
        Me.Button155.Text = "10"
        Me.Button155.UseVisualStyleBackColor = False
        '
        'Button156
        '
        Me.Button156.BackColor = System.Drawing.Color.Aqua
        Me.Button156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button156.Location = New System.Drawing.Point(196, 516)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(43, 33)
        Me.Button156.TabIndex = 143
        Me.Button156.Text = "11"
        Me.Button156.UseVisualStyleBackColor = False
        '
        'Button157
        '
        Me.Button157.BackColor = System.Drawing.Color.SpringGreen
        Me.Button157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button157.Location = New System.Drawing.Point(343, 477)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(43, 33)
        Me.Button157.TabIndex = 142
        Me.Button157.Text = "13"
        Me.Button157.UseVisualStyleBackColor = False
        '
        'Button158
        '
        Me.Button158.BackColor = System.Drawing.Color.MediumPurple
        Me.Button158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button158.Location = New System.Drawing.Point(343, 516)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(43, 33)
        Me.Button158.TabIndex = 141
        Me.Button158.Text = "14"
        Me.Button158.UseVisualStyleBackColor = False
        '
        'Button159
        '
        Me.Button159.BackColor = System.Drawing.Color.Red
        Me.Button159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button159.Location = New System.Drawing.Point(147, 477)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(43, 33)
        Me.Button159.TabIndex = 140
        Me.Button159.Text = "10"
        Me.Button159.UseVisualStyleBackColor = False
        '
        'Button160
        '
        Me.Button160.BackColor = System.Drawing.Color.Red
        Me.Button160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button160.Location = New System.Drawing.Point(147, 516)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(43, 33)
        Me.Button160.TabIndex = 139
        Me.Button160.Text = "11"
        Me.Button160.UseVisualStyleBackColor = False
        '
        'Button161
        '
        Me.Button161.BackColor = System.Drawing.Color.MediumPurple
        Me.Button161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button161.Location = New System.Drawing.Point(392, 477)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(43, 33)
        Me.Button161.TabIndex = 138
        Me.Button161.Text = "14"
        Me.Button161.UseVisualStyleBackColor = False
        '
        'Button162
        '
        Me.Button162.BackColor = System.Drawing.Color.Gold
        Me.Button162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button162.Location = New System.Drawing.Point(392, 516)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(43, 33)
        Me.Button162.TabIndex = 137
        Me.Button162.Text = "15"
        Me.Button162.UseVisualStyleBackColor = False
        '
        'Button163
        '
        Me.Button163.BackColor = System.Drawing.Color.Gold
        Me.Button163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button163.Location = New System.Drawing.Point(441, 477)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(43, 33)
        Me.Button163.TabIndex = 136
        Me.Button163.Text = "15"
        Me.Button163.UseVisualStyleBackColor = False
        '
        'Button164
        '
        Me.Button164.BackColor = System.Drawing.Color.Blue
        Me.Button164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button164.Location = New System.Drawing.Point(441, 516)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(43, 33)
        Me.Button164.TabIndex = 135
        Me.Button164.Text = "16"
        Me.Button164.UseVisualStyleBackColor = False
        '
        'Button165
        '
        Me.Button165.BackColor = System.Drawing.Color.Blue
        Me.Button165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button165.Location = New System.Drawing.Point(490, 477)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(43, 33)
        Me.Button165.TabIndex = 134
        Me.Button165.Text = "16"
        Me.Button165.UseVisualStyleBackColor = False
        '
        'Button166
        '
        Me.Button166.BackColor = System.Drawing.Color.Violet
        Me.Button166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button166.Location = New System.Drawing.Point(490, 516)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(43, 33)
        Me.Button166.TabIndex = 133
        Me.Button166.Text = "17"
        Me.Button166.UseVisualStyleBackColor = False
        '
        'Button167
        '
        Me.Button167.BackColor = System.Drawing.Color.Violet
        Me.Button167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button167.Location = New System.Drawing.Point(539, 477)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(43, 33)
        Me.Button167.TabIndex = 132
        Me.Button167.Text = "17"
        Me.Button167.UseVisualStyleBackColor = False
        '
        'Button168
        '
        Me.Button168.BackColor = System.Drawing.Color.Crimson
        Me.Button168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button168.Location = New System.Drawing.Point(539, 516)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(43, 33)
        Me.Button168.TabIndex = 131
        Me.Button168.Text = "18"
        Me.Button168.UseVisualStyleBackColor = False
        '
        'Button169
        '
        Me.Button169.BackColor = System.Drawing.Color.Red
        Me.Button169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button169.Location = New System.Drawing.Point(147, 438)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(43, 33)
        Me.Button169.TabIndex = 130
        Me.Button169.Text = "9"
        Me.Button169.UseVisualStyleBackColor = False
        '
        'Button170
        '
        Me.Button170.BackColor = System.Drawing.Color.Orange
        Me.Button170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button170.Location = New System.Drawing.Point(735, 555)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(43, 33)
        Me.Button170.TabIndex = 181
        Me.Button170.Text = "23"
        Me.Button170.UseVisualStyleBackColor = False
        '
        'Button171
        '
        Me.Button171.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Button171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button171.Location = New System.Drawing.Point(686, 555)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(43, 33)
        Me.Button171.TabIndex = 180
        Me.Button171.Text = "22"
        Me.Button171.UseVisualStyleBackColor = False
        '
        'Button172
        '
        Me.Button172.BackColor = System.Drawing.Color.HotPink
        Me.Button172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button172.Location = New System.Drawing.Point(637, 555)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(43, 33)
        Me.Button172.TabIndex = 179
        Me.Button172.Text = "21"
        Me.Button172.UseVisualStyleBackColor = False
        '
        'Button173
        '
        Me.Button173.BackColor = System.Drawing.Color.Plum
        Me.Button173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button173.Location = New System.Drawing.Point(588, 555)
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(43, 33)
        Me.Button173.TabIndex = 178
        Me.Button173.Text = "20"
        Me.Button173.UseVisualStyleBackColor = False
        '
        'Button174
        '
        Me.Button174.BackColor = System.Drawing.Color.DeepPink
        Me.Button174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button174.Location = New System.Drawing.Point(196, 555)
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(43, 33)
        Me.Button174.TabIndex = 177
        Me.Button174.Text = "12"
        Me.Button174.UseVisualStyleBackColor = False
        '
        'Button175
        '
        Me.Button175.BackColor = System.Drawing.Color.SpringGreen
        Me.Button175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button175.Location = New System.Drawing.Point(245, 555)
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(43, 33)
        Me.Button175.TabIndex = 176
        Me.Button175.Text = "13"
        Me.Button175.UseVisualStyleBackColor = False
        '
        'Button176
        '
        Me.Button176.BackColor = System.Drawing.Color.MediumPurple
        Me.Button176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button176.Location = New System.Drawing.Point(294, 555)
        Me.Button176.Name = "Button176"
        Me.Button176.Size = New System.Drawing.Size(43, 33)
        Me.Button176.TabIndex = 175
        Me.Button176.Text = "14"
        Me.Button176.UseVisualStyleBackColor = False
        '
        'Button177
        '
        Me.Button177.BackColor = System.Drawing.Color.Gold
        Me.Button177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button177.Location = New System.Drawing.Point(343, 555)
        Me.Button177.Name = "Button177"
        Me.Button177.Size = New System.Drawing.Size(43, 33)
        Me.Button177.TabIndex = 174
        Me.Button177.Text = "15"
        Me.Button177.UseVisualStyleBackColor = False
        '
        'Button178
        '
        Me.Button178.BackColor = System.Drawing.Color.Blue
        Me.Button178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button178.Location = New System.Drawing.Point(392, 555)
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(43, 33)
        Me.Button178.TabIndex = 173
        Me.Button178.Text = "16"
        Me.Button178.UseVisualStyleBackColor = False
        '
        'Button179
        '
        Me.Button179.BackColor = System.Drawing.Color.Violet
        Me.Button179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button179.Location = New System.Drawing.Point(441, 555)
        Me.Button179.Name = "Button179"
        Me.Button179.Size = New System.Drawing.Size(43, 33)
        Me.Button179.TabIndex = 172
        Me.Button179.Text = "17"
        Me.Button179.UseVisualStyleBackColor = False
        '
        'Button180
        '
        Me.Button180.BackColor = System.Drawing.Color.Crimson
        Me.Button180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button180.Location = New System.Drawing.Point(490, 555)
        Me.Button180.Name = "Button180"
        Me.Button180.Size = New System.Drawing.Size(43, 33)
        Me.Button180.TabIndex = 171
        Me.Button180.Text = "18"
        Me.Button180.UseVisualStyleBackColor = False
        '
        'Button181
        '
        Me.Button181.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button181.Location = New System.Drawing.Point(539, 555)
        Me.Button181.Name = "Button181"
        Me.Button181.Size = New System.Drawing.Size(43, 33)
        Me.Button181.TabIndex = 170
        Me.Button181.Text = "19"
        Me.Button181.UseVisualStyleBackColor = False
        '
        'Button182
        '
        Me.Button182.BackColor = System.Drawing.Color.Red
        Me.Button182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button182.Location = New System.Drawing.Point(147, 555)
        Me.Button182.Name = "Button182"
        Me.Button182.Size = New System.Drawing.Size(43, 33)
        Me.Button182.TabIndex = 169
        Me.Button182.Text = "12"
        Me.Button182.UseVisualStyleBackColor = False
        '
        'Button183
        '
        Me.Button183.BackColor = System.Drawing.Color.Wheat
        Me.Button183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button183.Location = New System.Drawing.Point(784, 555)
        Me.Button183.Name = "Button183"
        Me.Button183.Size = New System.Drawing.Size(43, 33)
        Me.Button183.TabIndex = 195
        Me.Button183.Text = "24"
        Me.Button183.UseVisualStyleBackColor = False
        '
        'Button184
        '
        Me.Button184.BackColor = System.Drawing.Color.HotPink
        Me.Button184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button184.Location = New System.Drawing.Point(784, 438)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(43, 33)
        Me.Button184.TabIndex = 194
        Me.Button184.Text = "21"
        Me.Button184.UseVisualStyleBackColor = False
        '
        'Button185
        '
        Me.Button185.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Button185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button185.Location = New System.Drawing.Point(784, 477)
        Me.Button185.Name = "Button185"
        Me.Button185.Size = New System.Drawing.Size(43, 33)
        Me.Button185.TabIndex = 193
        Me.Button185.Text = "22"
        Me.Button185.UseVisualStyleBackColor = False
        '
        'Button186
        '
        Me.Button186.BackColor = System.Drawing.Color.Orange
        Me.Button186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button186.Location = New System.Drawing.Point(784, 516)
        Me.Button186.Name = "Button186"
        Me.Button186.Size = New System.Drawing.Size(43, 33)
        Me.Button186.TabIndex = 192
        Me.Button186.Text = "23"
        Me.Button186.UseVisualStyleBackColor = False
        '
        'Button187
        '
        Me.Button187.BackColor = System.Drawing.Color.Crimson
        Me.Button187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button187.Location = New System.Drawing.Point(784, 321)
        Me.Button187.Name = "Button187"
        Me.Button187.Size = New System.Drawing.Size(43, 33)
        Me.Button187.TabIndex = 191
        Me.Button187.Text = "18"
        Me.Button187.UseVisualStyleBackColor = False
        '
        'Button188
        '
        Me.Button188.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button188.Location = New System.Drawing.Point(784, 360)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(43, 33)
        Me.Button188.TabIndex = 190
        Me.Button188.Text = "19"
        Me.Button188.UseVisualStyleBackColor = False
        '
        'Button189
        '
        Me.Button189.BackColor = System.Drawing.Color.Violet
        Me.Button189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button189.Location = New System.Drawing.Point(784, 279)
        Me.Button189.Name = "Button189"
        Me.Button189.Size = New System.Drawing.Size(43, 36)
        Me.Button189.TabIndex = 189
        Me.Button189.Text = "17"
        Me.Button189.UseVisualStyleBackColor = False
        '
        'Button190
        '
        Me.Button190.BackColor = System.Drawing.Color.Plum
        Me.Button190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button190.Location = New System.Drawing.Point(784, 399)
        Me.Button190.Name = "Button190"
        Me.Button190.Size = New System.Drawing.Size(43, 33)
        Me.Button190.TabIndex = 188
        Me.Button190.Text = "20"
        Me.Button190.UseVisualStyleBackColor = False
        '
        'Button191
        '
        Me.Button191.BackColor = System.Drawing.Color.Red
        Me.Button191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button191.Location = New System.Drawing.Point(784, 40)
        Me.Button191.Name = "Button191"
        Me.Button191.Size = New System.Drawing.Size(43, 33)
        Me.Button191.TabIndex = 187
        Me.Button191.Text = "12"
        Me.Button191.UseVisualStyleBackColor = False
        '
        'Button192
        '
        Me.Button192.BackColor = System.Drawing.Color.DeepPink
        Me.Button192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button192.Location = New System.Drawing.Point(784, 79)
        Me.Button192.Name = "Button192"
        Me.Button192.Size = New System.Drawing.Size(43, 33)
        Me.Button192.TabIndex = 186
        Me.Button192.Text = "12"
        Me.Button192.UseVisualStyleBackColor = False
        '
        'Button193
        '
        Me.Button193.BackColor = System.Drawing.Color.SpringGreen
        Me.Button193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button193.Location = New System.Drawing.Point(784, 118)
        Me.Button193.Name = "Button193"
        Me.Button193.Size = New System.Drawing.Size(43, 33)
        Me.Button193.TabIndex = 185
        Me.Button193.Text = "13"
        Me.Button193.UseVisualStyleBackColor = False
        '
        'Button194
        '
        Me.Button194.BackColor = System.Drawing.Color.MediumPurple
        Me.Button194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button194.Location = New System.Drawing.Point(784, 157)
        Me.Button194.Name = "Button194"
        Me.Button194.Size = New System.Drawing.Size(43, 33)
        Me.Button194.TabIndex = 184
        Me.Button194.Text = "14"
        Me.Button194.UseVisualStyleBackColor = False
        '
        'Button195
        '
        Me.Button195.BackColor = System.Drawing.Color.Blue
        Me.Button195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button195.Location = New System.Drawing.Point(784, 237)
        Me.Button195.Name = "Button195"
        Me.Button195.Size = New System.Drawing.Size(43, 36)
        Me.Button195.TabIndex = 183
        Me.Button195.Text = "16"
        Me.Button195.UseVisualStyleBackColor = False
        '
        'Button196
        '
        Me.Button196.BackColor = System.Drawing.Color.Gold
        Me.Button196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button196.Location = New System.Drawing.Point(784, 197)
        Me.Button196.Name = "Button196"
        Me.Button196.Size = New System.Drawing.Size(43, 33)
        Me.Button196.TabIndex = 182
        Me.Button196.Text = "15"
        Me.Button196.UseVisualStyleBackColor = False
        '
        'Button197
        '
        Me.Button197.BackColor = System.Drawing.Color.Tomato
        Me.Button197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button197.Location = New System.Drawing.Point(784, 594)
        Me.Button197.Name = "Button197"
        Me.Button197.Size = New System.Drawing.Size(43, 33)
        Me.Button197.TabIndex = 209
        Me.Button197.Text = "25"
        Me.Button197.UseVisualStyleBackColor = False
        '
        'Button198
        '
        Me.Button198.BackColor = System.Drawing.Color.Wheat
        Me.Button198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button198.Location = New System.Drawing.Point(735, 594)
        Me.Button198.Name = "Button198"
        Me.Button198.Size = New System.Drawing.Size(43, 33)
        Me.Button198.TabIndex = 208
        Me.Button198.Text = "24"
        Me.Button198.UseVisualStyleBackColor = False
        '
        'Button199
        '
        Me.Button199.BackColor = System.Drawing.Color.Orange
        Me.Button199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button199.Location = New System.Drawing.Point(686, 594)
        Me.Button199.Name = "Button199"
        Me.Button199.Size = New System.Drawing.Size(43, 33)
        Me.Button199.TabIndex = 207
        Me.Button199.Text = "23"
        Me.Button199.UseVisualStyleBackColor = False
        '
        'Button200
        '
        Me.Button200.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Button200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button200.Location = New System.Drawing.Point(637, 594)
        Me.Button200.Name = "Button200"
        Me.Button200.Size = New System.Drawing.Size(43, 33)
        Me.Button200.TabIndex = 206
        Me.Button200.Text = "22"
        Me.Button200.UseVisualStyleBackColor = False
        '
        'Button201
        '
        Me.Button201.BackColor = System.Drawing.Color.HotPink
        Me.Button201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button201.Location = New System.Drawing.Point(588, 594)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(43, 33)
        Me.Button201.TabIndex = 205
        Me.Button201.Text = "21"
        Me.Button201.UseVisualStyleBackColor = False
        '
        'Button202
        '
        Me.Button202.BackColor = System.Drawing.Color.SpringGreen
        Me.Button202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button202.Location = New System.Drawing.Point(196, 594)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(43, 33)
        Me.Button202.TabIndex = 204
        Me.Button202.Text = "13"
        Me.Button202.UseVisualStyleBackColor = False
        '
        'Button203
        '
        Me.Button203.BackColor = System.Drawing.Color.MediumPurple
        Me.Button203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button203.Location = New System.Drawing.Point(245, 594)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(43, 33)
        Me.Button203.TabIndex = 203
        Me.Button203.Text = "14"
        Me.Button203.UseVisualStyleBackColor = False
        '
        'Button204
        '
        Me.Button204.BackColor = System.Drawing.Color.Gold
        Me.Button204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button204.Location = New System.Drawing.Point(294, 594)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(43, 33)
        Me.Button204.TabIndex = 202
        Me.Button204.Text = "15"
        Me.Button204.UseVisualStyleBackColor = False
        '
        'Button205
        '
        Me.Button205.BackColor = System.Drawing.Color.Blue
        Me.Button205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button205.Location = New System.Drawing.Point(343, 594)
        Me.Button205.Name = "Button205"
        Me.Button205.Size = New System.Drawing.Size(43, 33)
        Me.Button205.TabIndex = 201
        Me.Button205.Text = "16"
        Me.Button205.UseVisualStyleBackColor = False
        '
        'Button206
        '
        Me.Button206.BackColor = System.Drawing.Color.Violet
        Me.Button206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button206.Location = New System.Drawing.Point(392, 594)
        Me.Button206.Name = "Button206"
        Me.Button206.Size = New System.Drawing.Size(43, 33)
        Me.Button206.TabIndex = 200
        Me.Button206.Text = "17"
        Me.Button206.UseVisualStyleBackColor = False
        '
        'Button207
        '
        Me.Button207.BackColor = System.Drawing.Color.Crimson
        Me.Button207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button207.Location = New System.Drawing.Point(441, 594)
        Me.Button207.Name = "Button207"
        Me.Button207.Size = New System.Drawing.Size(43, 33)
        Me.Button207.TabIndex = 199
        Me.Button207.Text = "18"
        Me.Button207.UseVisualStyleBackColor = False
        '
        'Button208
        '
        Me.Button208.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button208.Location = New System.Drawing.Point(490, 594)
        Me.Button208.Name = "Button208"
        Me.Button208.Size = New System.Drawing.Size(43, 33)
        Me.Button208.TabIndex = 198
        Me.Button208.Text = "19"
        Me.Button208.UseVisualStyleBackColor = False
        '
        'Button209
        '
        Me.Button209.BackColor = System.Drawing.Color.Plum
        Me.Button209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button209.Location = New System.Drawing.Point(539, 594)
        Me.Button209.Name = "Button209"
        Me.Button209.Size = New System.Drawing.Size(43, 33)
        Me.Button209.TabIndex = 197
        Me.Button209.Text = "20"
        Me.Button209.UseVisualStyleBackColor = False
        '
        'Button210
        '
        Me.Button210.BackColor = System.Drawing.Color.Red
        Me.Button210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button210.Location = New System.Drawing.Point(147, 594)
        Me.Button210.Name = "Button210"
        Me.Button210.Size = New System.Drawing.Size(43, 33)
        Me.Button210.TabIndex = 196
        Me.Button210.Text = "13"
        Me.Button210.UseVisualStyleBackColor = False
        '
        'Button211
        '
        Me.Button211.BackColor = System.Drawing.Color.Goldenrod
        Me.Button211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button211.Location = New System.Drawing.Point(833, 594)
        Me.Button211.Name = "Button211"
        Me.Button211.Size = New System.Drawing.Size(43, 33)
        Me.Button211.TabIndex = 224
        Me.Button211.Text = "26"
        Me.Button211.UseVisualStyleBackColor = False
        '
        'Button212
        '
        Me.Button212.BackColor = System.Drawing.Color.Tomato
        Me.Button212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button212.Location = New System.Drawing.Point(833, 555)
        Me.Button212.Name = "Button212"
        Me.Button212.Size = New System.Drawing.Size(43, 33)
        Me.Button212.TabIndex = 223
        Me.Button212.Text = "25"
        Me.Button212.UseVisualStyleBackColor = False
        '
        'Button213
        '
        Me.Button213.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Button213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button213.Location = New System.Drawing.Point(833, 438)
        Me.Button213.Name = "Button213"
        Me.Button213.Size = New System.Drawing.Size(43, 33)
        Me.Button213.TabIndex = 222
        Me.Button213.Text = "22"
        Me.Button213.UseVisualStyleBackColor = False
        '
        'Button214
        '
        Me.Button214.BackColor = System.Drawing.Color.Orange
        Me.Button214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button214.Location = New System.Drawing.Point(833, 477)
        Me.Button214.Name = "Button214"
        Me.Button214.Size = New System.Drawing.Size(43, 33)
        Me.Button214.TabIndex = 221
        Me.Button214.Text = "23"
        Me.Button214.UseVisualStyleBackColor = False
        '
        'Button215
        '
        Me.Button215.BackColor = System.Drawing.Color.Wheat
        Me.Button215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button215.Location = New System.Drawing.Point(833, 516)
        Me.Button215.Name = "Button215"
        Me.Button215.Size = New System.Drawing.Size(43, 33)
        Me.Button215.TabIndex = 220
        Me.Button215.Text = "24"
        Me.Button215.UseVisualStyleBackColor = False
        '
        'Button216
        '
        Me.Button216.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button216.Location = New System.Drawing.Point(833, 321)
        Me.Button216.Name = "Button216"
        Me.Button216.Size = New System.Drawing.Size(43, 33)
        Me.Button216.TabIndex = 219
        Me.Button216.Text = "19"
        Me.Button216.UseVisualStyleBackColor = False
        '
        'Button217
        '
        Me.Button217.BackColor = System.Drawing.Color.Plum
        Me.Button217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button217.Location = New System.Drawing.Point(833, 360)
        Me.Button217.Name = "Button217"
        Me.Button217.Size = New System.Drawing.Size(43, 33)
        Me.Button217.TabIndex = 218
        Me.Button217.Text = "20"
        Me.Button217.UseVisualStyleBackColor = False
        '
        'Button218
        '
        Me.Button218.BackColor = System.Drawing.Color.Crimson
        Me.Button218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button218.Location = New System.Drawing.Point(833, 279)
        Me.Button218.Name = "Button218"
        Me.Button218.Size = New System.Drawing.Size(43, 36)
        Me.Button218.TabIndex = 217
        Me.Button218.Text = "18"
        Me.Button218.UseVisualStyleBackColor = False
        '
        'Button219
        '
        Me.Button219.BackColor = System.Drawing.Color.HotPink
        Me.Button219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button219.Location = New System.Drawing.Point(833, 399)
        Me.Button219.Name = "Button219"
        Me.Button219.Size = New System.Drawing.Size(43, 33)
        Me.Button219.TabIndex = 216
        Me.Button219.Text = "21"
        Me.Button219.UseVisualStyleBackColor = False
        '
        'Button220
        '
        Me.Button220.BackColor = System.Drawing.Color.Red
        Me.Button220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button220.Location = New System.Drawing.Point(833, 40)
        Me.Button220.Name = "Button220"
        Me.Button220.Size = New System.Drawing.Size(43, 33)
        Me.Button220.TabIndex = 215
        Me.Button220.Text = "13"
        Me.Button220.UseVisualStyleBackColor = False
        '
        'Button221
        '
        Me.Button221.BackColor = System.Drawing.Color.SpringGreen
        Me.Button221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button221.Location = New System.Drawing.Point(833, 79)
        Me.Button221.Name = "Button221"
        Me.Button221.Size = New System.Drawing.Size(43, 33)
        Me.Button221.TabIndex = 214
        Me.Button221.Text = "13"
        Me.Button221.UseVisualStyleBackColor = False
        '
        'Button222
        '
        Me.Button222.BackColor = System.Drawing.Color.MediumPurple
        Me.Button222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button222.Location = New System.Drawing.Point(833, 118)
        Me.Button222.Name = "Button222"
        Me.Button222.Size = New System.Drawing.Size(43, 33)
        Me.Button222.TabIndex = 213
        Me.Button222.Text = "14"
        Me.Button222.UseVisualStyleBackColor = False
        '
        'Button223
        '
        Me.Button223.BackColor = System.Drawing.Color.Gold
        Me.Button223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button223.Location = New System.Drawing.Point(833, 157)
        Me.Button223.Name = "Button223"
        Me.Button223.Size = New System.Drawing.Size(43, 33)
        Me.Button223.TabIndex = 212
        Me.Button223.Text = "15"
        Me.Button223.UseVisualStyleBackColor = False
        '
        'Button224
        '
        Me.Button224.BackColor = System.Drawing.Color.Violet
        Me.Button224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button224.Location = New System.Drawing.Point(833, 237)
        Me.Button224.Name = "Button224"
        Me.Button224.Size = New System.Drawing.Size(43, 36)
        Me.Button224.TabIndex = 211
        Me.Button224.Text = "17"
        Me.Button224.UseVisualStyleBackColor = False
        '
        'Button225
        '
        Me.Button225.BackColor = System.Drawing.Color.Blue
        Me.Button225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button225.Location = New System.Drawing.Point(833, 197)
        Me.Button225.Name = "Button225"
        Me.Button225.Size = New System.Drawing.Size(43, 33)
        Me.Button225.TabIndex = 210
        Me.Button225.Text = "16"
        Me.Button225.UseVisualStyleBackColor = False
        '
        'Button226
        '
        Me.Button226.BackColor = System.Drawing.Color.Orchid
        Me.Button226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button226.Location = New System.Drawing.Point(343, 360)
        Me.Button226.Name = "Button226"
        Me.Button226.Size = New System.Drawing.Size(43, 33)
        Me.Button226.TabIndex = 225
        Me.Button226.Text = "10"
        Me.Button226.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(441, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 24)
        Me.Label1.TabIndex = 226
        Me.Label1.Text = "My Addition Table"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(925, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(292, 32)
        Me.Label2.TabIndex = 227
        Me.Label2.Text = "As you can see this is a very bright looking table" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "created by my Lucy Brown."
        '
        'AdditionTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleVioletRed
        Me.ClientSize = New System.Drawing.Size(1206, 631)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button226)
        Me.Controls.Add(Me.Button211)
        Me.Controls.Add(Me.Button212)
        Me.Controls.Add(Me.Button213)
        Me.Controls.Add(Me.Button214)
        Me.Controls.Add(Me.Button215)
        Me.Controls.Add(Me.Button216)
        Me.Controls.Add(Me.Button217)
        Me.Controls.Add(Me.Button218)
        Me.Controls.Add(Me.Button219)
        Me.Controls.Add(Me.Button220)
        Me.Controls.Add(Me.Button221)
        Me.Controls.Add(Me.Button222)
        Me.Controls.Add(Me.Button223)
        Me.Controls.Add(Me.Button224)
        Me.Controls.Add(Me.Button225)
        Me.Controls.Add(Me.Button197)
        Me.Controls.Add(Me.Button198)
        Me.Controls.Add(Me.Button199)
        Me.Controls.Add(Me.Button200)
        Me.Controls.Add(Me.Button201)
        Me.Controls.Add(Me.Button202)
        Me.Controls.Add(Me.Button203)
        Me.Controls.Add(Me.Button204)
        Me.Controls.Add(Me.Button205)
        Me.Controls.Add(Me.Button206)
        Me.Controls.Add(Me.Button207)
        Me.Controls.Add(Me.Button208)
        Me.Controls.Add(Me.Button209)
        Me.Controls.Add(Me.Button210)
        Me.Controls.Add(Me.Button183)
        Me.Controls.Add(Me.Button184)
        Me.Controls.Add(Me.Button185)
        Me.Controls.Add(Me.Button186)
        Me.Controls.Add(Me.Button187)
        Me.Controls.Add(Me.Button188)
        Me.Controls.Add(Me.Button189)
        Me.Controls.Add(Me.Button190)
        Me.Controls.Add(Me.Button191)
        Me.Controls.Add(Me.Button192)
        Me.Controls.Add(Me.Button193)
        Me.Controls.Add(Me.Button194)
        Me.Controls.Add(Me.Button195)
        Me.Controls.Add(Me.Button196)
        Me.Controls.Add(Me.Button170)
        Me.Controls.Add(Me.Button171)
        Me.Controls.Add(Me.Button172)
        Me.Controls.Add(Me.Button173)
        Me.Controls.Add(Me.Button174)
        Me.Controls.Add(Me.Button175)
        Me.Controls.Add(Me.Button176)
        Me.Controls.Add(Me.Button177)
        Me.Controls.Add(Me.Button178)
        Me.Controls.Add(Me.Button179)
        Me.Controls.Add(Me.Button180)
        Me.Controls.Add(Me.Button181)
        Me.Controls.Add(Me.Button182)
        Me.Controls.Add(Me.Button131)
        Me.Controls.Add(Me.Button132)
        Me.Controls.Add(Me.Button133)
        Me.Controls.Add(Me.Button134)
        Me.Controls.Add(Me.Button135)
        Me.Controls.Add(Me.Button136)
        Me.Controls.Add(Me.Button137)
        Me.Controls.Add(Me.Button138)
        Me.Controls.Add(Me.Button139)
        Me.Controls.Add(Me.Button140)
        Me.Controls.Add(Me.Button141)
        Me.Controls.Add(Me.Button142)
        Me.Controls.Add(Me.Button143)
        Me.Controls.Add(Me.Button144)
        Me.Controls.Add(Me.Button145)
        Me.Controls.Add(Me.Button146)
        Me.Controls.Add(Me.Button147)
        Me.Controls.Add(Me.Button148)
        Me.Controls.Add(Me.Button149)
        Me.Controls.Add(Me.Button150)
        Me.Controls.Add(Me.Button151)
        Me.Controls.Add(Me.Button152)
        Me.Controls.Add(Me.Button153)
        Me.Controls.Add(Me.Button154)
        Me.Controls.Add(Me.Button155)
        Me.Controls.Add(Me.Button156)
        Me.Controls.Add(Me.Button157)
        Me.Controls.Add(Me.Button158)
        Me.Controls.Add(Me.Button159)
        Me.Controls.Add(Me.Button160)
        Me.Controls.Add(Me.Button161)
        Me.Controls.Add(Me.Button162)
        Me.Controls.Add(Me.Button163)
        Me.Controls.Add(Me.Button164)
        Me.Controls.Add(Me.Button165)
        Me.Controls.Add(Me.Button166)
        Me.Controls.Add(Me.Button167)
        Me.Controls.Add(Me.Button168)
        Me.Controls.Add(Me.Button169)
        Me.Controls.Add(Me.Button121)
        Me.Controls.Add(Me.Button122)
        Me.Controls.Add(Me.Button123)
        Me.Controls.Add(Me.Button124)
        Me.Controls.Add(Me.Button125)
        Me.Controls.Add(Me.Button126)
        Me.Controls.Add(Me.Button127)
        Me.Controls.Add(Me.Button128)
        Me.Controls.Add(Me.Button129)
        Me.Controls.Add(Me.Button130)
        Me.Controls.Add(Me.Button111)
        Me.Controls.Add(Me.Button112)
        Me.Controls.Add(Me.Button113)
        Me.Controls.Add(Me.Button114)
        Me.Controls.Add(Me.Button115)
        Me.Controls.Add(Me.Button116)
        Me.Controls.Add(Me.Button117)
        Me.Controls.Add(Me.Button118)
        Me.Controls.Add(Me.Button119)
        Me.Controls.Add(Me.Button120)
        Me.Controls.Add(Me.Button101)
        Me.Controls.Add(Me.Button102)
        Me.Controls.Add(Me.Button103)
        Me.Controls.Add(Me.Button104)
        Me.Controls.Add(Me.Button105)
        Me.Controls.Add(Me.Button106)
        Me.Controls.Add(Me.Button107)
        Me.Controls.Add(Me.Button108)
        Me.Controls.Add(Me.Button109)
        Me.Controls.Add(Me.Button110)
        Me.Controls.Add(Me.Button97)
        Me.Controls.Add(Me.Button98)
        Me.Controls.Add(Me.Button99)
        Me.Controls.Add(Me.Button100)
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
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AdditionTable"
        Me.Text = "AdditionTable"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
