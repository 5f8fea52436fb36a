Partial Class ImpContacts
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeHelperPanels()

        pnlCon.Controls.Add(TextBox96)
        pnlCon.Location = New System.Drawing.Point(17, 20)
        pnlCon.Name = "pnlCon"
        pnlCon.Size = New System.Drawing.Size(19, 10)
        pnlCon.TabIndex = 148
        TextBox80.Location = New System.Drawing.Point(295, 36)
        TextBox80.Name = "TextBox80"
        TextBox80.Size = New System.Drawing.Size(100, 20)
        TextBox80.TabIndex = 19
        TextBox81.Location = New System.Drawing.Point(295, 62)
        TextBox81.Name = "TextBox81"
        TextBox81.Size = New System.Drawing.Size(100, 20)
        TextBox81.TabIndex = 21
        TextBox82.Location = New System.Drawing.Point(295, 88)
        TextBox82.Name = "TextBox82"
        TextBox82.Size = New System.Drawing.Size(100, 20)
        TextBox82.TabIndex = 23
        TextBox83.Location = New System.Drawing.Point(295, 114)
        TextBox83.Name = "TextBox83"
        TextBox83.Size = New System.Drawing.Size(100, 20)
        TextBox83.TabIndex = 25
        TextBox84.Location = New System.Drawing.Point(295, 140)
        TextBox84.Name = "TextBox84"
        TextBox84.Size = New System.Drawing.Size(100, 20)
        TextBox84.TabIndex = 27
        TextBox85.Location = New System.Drawing.Point(295, 166)
        TextBox85.Name = "TextBox85"
        TextBox85.Size = New System.Drawing.Size(100, 20)
        TextBox85.TabIndex = 29
        TextBox86.Location = New System.Drawing.Point(295, 192)
        TextBox86.Name = "TextBox86"
        TextBox86.Size = New System.Drawing.Size(100, 20)
        TextBox86.TabIndex = 31
        TextBox87.Location = New System.Drawing.Point(295, 218)
        TextBox87.Name = "TextBox87"
        TextBox87.Size = New System.Drawing.Size(100, 20)
        TextBox87.TabIndex = 33
        TextBox88.Location = New System.Drawing.Point(85, 33)
        TextBox88.Name = "TextBox88"
        TextBox88.Size = New System.Drawing.Size(100, 20)
        TextBox88.TabIndex = 1
        TextBox89.Location = New System.Drawing.Point(85, 59)
        TextBox89.Name = "TextBox89"
        TextBox89.Size = New System.Drawing.Size(100, 20)
        TextBox89.TabIndex = 3
        TextBox90.Location = New System.Drawing.Point(85, 85)
        TextBox90.Name = "TextBox90"
        TextBox90.Size = New System.Drawing.Size(100, 20)
        TextBox90.TabIndex = 5
        TextBox91.Location = New System.Drawing.Point(85, 111)
        TextBox91.Name = "TextBox91"
        TextBox91.Size = New System.Drawing.Size(100, 20)
        TextBox91.TabIndex = 7
        TextBox92.Location = New System.Drawing.Point(85, 137)
        TextBox92.Name = "TextBox92"
        TextBox92.Size = New System.Drawing.Size(100, 20)
        TextBox92.TabIndex = 9
        TextBox93.Location = New System.Drawing.Point(85, 163)
        TextBox93.Name = "TextBox93"
        TextBox93.Size = New System.Drawing.Size(100, 20)
        TextBox93.TabIndex = 11
        TextBox94.Location = New System.Drawing.Point(85, 189)
        TextBox94.Name = "TextBox94"
        TextBox94.Size = New System.Drawing.Size(100, 20)
        TextBox94.TabIndex = 13
        TextBox95.Location = New System.Drawing.Point(85, 215)
        TextBox95.Name = "TextBox95"
        TextBox95.Size = New System.Drawing.Size(100, 20)
        TextBox95.TabIndex = 15
        TextBox96.Location = New System.Drawing.Point(85, 241)
        TextBox96.Name = "TextBox96"
        TextBox96.Size = New System.Drawing.Size(100, 20)
        TextBox96.TabIndex = 17
        ComboBox24.DisplayMember = "ntwndf"
        ComboBox24.FormattingEnabled = True
        ComboBox24.Location = New System.Drawing.Point(208, 241)
        ComboBox24.Name = "ComboBox24"
        ComboBox24.Size = New System.Drawing.Size(121, 21)
        ComboBox24.TabIndex = 137
        ComboBox24.ValueMember = "vbege"
        ComboBox25.DisplayMember = "ntwndf"
        ComboBox25.FormattingEnabled = True
        ComboBox25.Location = New System.Drawing.Point(185, 204)
        ComboBox25.Name = "ComboBox25"
        ComboBox25.Size = New System.Drawing.Size(121, 21)
        ComboBox25.TabIndex = 135
        ComboBox25.ValueMember = "vbege"
        txtN.Location = New System.Drawing.Point(47, 292)
        txtN.Name = "txtN"
        txtN.Size = New System.Drawing.Size(100, 20)
        txtN.TabIndex = 30
        ComboBox26.DisplayMember = "fsgfbd"
        ComboBox26.FormattingEnabled = True
        ComboBox26.Location = New System.Drawing.Point(176, 165)
        ComboBox26.Name = "ComboBox26"
        ComboBox26.Size = New System.Drawing.Size(121, 21)
        ComboBox26.TabIndex = 123
        ComboBox26.ValueMember = "bteidbj"
        txtCn.Location = New System.Drawing.Point(47, 262)
        txtCn.Name = "txtCn"
        txtCn.Size = New System.Drawing.Size(100, 20)
        txtCn.TabIndex = 29
        ComboBox27.DisplayMember = "bteidbj"
        ComboBox27.FormattingEnabled = True
        ComboBox27.Location = New System.Drawing.Point(161, 126)
        ComboBox27.Name = "ComboBox27"
        ComboBox27.Size = New System.Drawing.Size(121, 21)
        ComboBox27.TabIndex = 122
        ComboBox27.ValueMember = "ebbdne"
        Panel12.Controls.Add(TextBox97)
        Panel12.Controls.Add(TextBox98)
        Panel12.Controls.Add(TextBox99)
        Panel12.Controls.Add(TextBox100)
        Panel12.Controls.Add(TextBox101)
        Panel12.Controls.Add(TextBox102)
        Panel12.Controls.Add(TextBox103)
        Panel12.Controls.Add(Label41)
        Panel12.Controls.Add(TextBox104)
        Panel12.Controls.Add(TextBox105)
        Panel12.Controls.Add(TextBox106)
        Panel12.Controls.Add(TextBox107)
        Panel12.Controls.Add(TextBox108)
        Panel12.Controls.Add(TextBox109)
        Panel12.Controls.Add(TextBox110)
        Panel12.Controls.Add(TextBox111)
        Panel12.Controls.Add(TextBox112)
        Panel12.Controls.Add(TextBox113)
        Panel12.Controls.Add(TextBox114)
        Panel12.Controls.Add(TextBox115)
        Panel12.Controls.Add(TextBox116)
        Panel12.Controls.Add(TextBox117)
        Panel12.Controls.Add(TextBox118)
        Panel12.Controls.Add(TextBox119)
        Panel12.Controls.Add(TextBox120)
        Panel12.Controls.Add(TextBox121)
        Panel12.Controls.Add(TextBox122)
        Panel12.Location = New System.Drawing.Point(359, 302)
        Panel12.Name = "Panel12"
        Panel12.Size = New System.Drawing.Size(12, 10)
        Panel12.TabIndex = 133
        TextBox97.Location = New System.Drawing.Point(10, 79)
        TextBox97.MaxLength = 1
        TextBox97.Name = "TextBox97"
        TextBox97.Size = New System.Drawing.Size(31, 20)
        TextBox97.TabIndex = 40
        TextBox98.Location = New System.Drawing.Point(49, 79)
        TextBox98.MaxLength = 1
        TextBox98.Name = "TextBox98"
        TextBox98.Size = New System.Drawing.Size(31, 20)
        TextBox98.TabIndex = 41
        TextBox99.Location = New System.Drawing.Point(87, 79)
        TextBox99.MaxLength = 1
        TextBox99.Name = "TextBox99"
        TextBox99.Size = New System.Drawing.Size(31, 20)
        TextBox99.TabIndex = 42
        TextBox100.Location = New System.Drawing.Point(124, 79)
        TextBox100.MaxLength = 1
        TextBox100.Name = "TextBox100"
        TextBox100.Size = New System.Drawing.Size(31, 20)
        TextBox100.TabIndex = 43
        TextBox101.Location = New System.Drawing.Point(161, 79)
        TextBox101.MaxLength = 1
        TextBox101.Name = "TextBox101"
        TextBox101.Size = New System.Drawing.Size(31, 20)
        TextBox101.TabIndex = 44
        TextBox102.Location = New System.Drawing.Point(198, 79)
        TextBox102.MaxLength = 1
        TextBox102.Name = "TextBox102"
        TextBox102.Size = New System.Drawing.Size(31, 20)
        TextBox102.TabIndex = 45
        TextBox103.Location = New System.Drawing.Point(86, 51)
        TextBox103.MaxLength = 1
        TextBox103.Name = "TextBox103"
        TextBox103.Size = New System.Drawing.Size(31, 20)
        TextBox103.TabIndex = 32
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(56, 136)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(45, 13)
        Label41.TabIndex = 4
        Label41.Text = "Label41"
        TextBox104.Location = New System.Drawing.Point(122, 51)
        TextBox104.MaxLength = 1
        TextBox104.Name = "TextBox104"
        TextBox104.Size = New System.Drawing.Size(31, 20)
        TextBox104.TabIndex = 33
        TextBox105.Location = New System.Drawing.Point(160, 51)
        TextBox105.MaxLength = 1
        TextBox105.Name = "TextBox105"
        TextBox105.Size = New System.Drawing.Size(31, 20)
        TextBox105.TabIndex = 34
        TextBox106.Location = New System.Drawing.Point(197, 51)
        TextBox106.MaxLength = 1
        TextBox106.Name = "TextBox106"
        TextBox106.Size = New System.Drawing.Size(31, 20)
        TextBox106.TabIndex = 35
        TextBox107.Location = New System.Drawing.Point(347, 51)
        TextBox107.MaxLength = 1
        TextBox107.Name = "TextBox107"
        TextBox107.Size = New System.Drawing.Size(31, 20)
        TextBox107.TabIndex = 39
        TextBox108.Location = New System.Drawing.Point(235, 51)
        TextBox108.MaxLength = 1
        TextBox108.Name = "TextBox108"
        TextBox108.Size = New System.Drawing.Size(31, 20)
        TextBox108.TabIndex = 36
        TextBox109.Location = New System.Drawing.Point(12, 51)
        TextBox109.MaxLength = 1
        TextBox109.Name = "TextBox109"
        TextBox109.Size = New System.Drawing.Size(31, 20)
        TextBox109.TabIndex = 30
        TextBox110.Location = New System.Drawing.Point(308, 51)
        TextBox110.MaxLength = 1
        TextBox110.Name = "TextBox110"
        TextBox110.Size = New System.Drawing.Size(31, 20)
        TextBox110.TabIndex = 38
        TextBox111.Location = New System.Drawing.Point(49, 51)
        TextBox111.MaxLength = 1
        TextBox111.Name = "TextBox111"
        TextBox111.Size = New System.Drawing.Size(31, 20)
        TextBox111.TabIndex = 31
        TextBox112.Location = New System.Drawing.Point(271, 51)
        TextBox112.MaxLength = 1
        TextBox112.Name = "TextBox112"
        TextBox112.Size = New System.Drawing.Size(31, 20)
        TextBox112.TabIndex = 37
        TextBox113.Location = New System.Drawing.Point(9, 13)
        TextBox113.MaxLength = 1
        TextBox113.Name = "TextBox113"
        TextBox113.Size = New System.Drawing.Size(31, 20)
        TextBox113.TabIndex = 10
        TextBox113.Tag = "1"
        TextBox114.Location = New System.Drawing.Point(46, 13)
        TextBox114.MaxLength = 1
        TextBox114.Name = "TextBox114"
        TextBox114.Size = New System.Drawing.Size(31, 20)
        TextBox114.TabIndex = 11
        TextBox115.Location = New System.Drawing.Point(83, 13)
        TextBox115.MaxLength = 1
        TextBox115.Name = "TextBox115"
        TextBox115.Size = New System.Drawing.Size(31, 20)
        TextBox115.TabIndex = 12
        TextBox116.Location = New System.Drawing.Point(195, 13)
        TextBox116.MaxLength = 1
        TextBox116.Name = "TextBox116"
        TextBox116.Size = New System.Drawing.Size(31, 20)
        TextBox116.TabIndex = 15
        TextBox117.Location = New System.Drawing.Point(159, 13)
        TextBox117.MaxLength = 1
        TextBox117.Name = "TextBox117"
        TextBox117.Size = New System.Drawing.Size(31, 20)
        TextBox117.TabIndex = 14
        TextBox118.Location = New System.Drawing.Point(122, 13)
        TextBox118.MaxLength = 1
        TextBox118.Name = "TextBox118"
        TextBox118.Size = New System.Drawing.Size(31, 20)
        TextBox118.TabIndex = 13
        TextBox119.Location = New System.Drawing.Point(345, 13)
        TextBox119.MaxLength = 1
        TextBox119.Name = "TextBox119"
        TextBox119.Size = New System.Drawing.Size(31, 20)
        TextBox119.TabIndex = 19
        TextBox120.Location = New System.Drawing.Point(308, 13)
        TextBox120.MaxLength = 1
        TextBox120.Name = "TextBox120"
        TextBox120.Size = New System.Drawing.Size(31, 20)
        TextBox120.TabIndex = 18
        TextBox121.Location = New System.Drawing.Point(271, 13)
        TextBox121.MaxLength = 1
        TextBox121.Name = "TextBox121"
        TextBox121.Size = New System.Drawing.Size(31, 20)
        TextBox121.TabIndex = 17
        TextBox122.Location = New System.Drawing.Point(234, 13)
        TextBox122.MaxLength = 1
        TextBox122.Name = "TextBox122"
        TextBox122.Size = New System.Drawing.Size(31, 20)
        TextBox122.TabIndex = 16
        Panel13.Controls.Add(TextBox123)
        Panel13.Controls.Add(TextBox124)
        Panel13.Controls.Add(TextBox125)
        Panel13.Controls.Add(TextBox126)
        Panel13.Controls.Add(TextBox127)
        Panel13.Controls.Add(TextBox128)
        Panel13.Controls.Add(TextBox129)
        Panel13.Controls.Add(TextBox130)
        Panel13.Controls.Add(TextBox131)
        Panel13.Controls.Add(TextBox132)
        Panel13.Controls.Add(TextBox133)
        Panel13.Controls.Add(TextBox134)
        Panel13.Controls.Add(TextBox135)
        Panel13.Controls.Add(TextBox136)
        Panel13.Controls.Add(TextBox137)
        Panel13.Controls.Add(TextBox138)
        Panel13.Controls.Add(TextBox139)
        Panel13.Controls.Add(TextBox140)
        Panel13.Controls.Add(TextBox141)
        Panel13.Controls.Add(TextBox142)
        Panel13.Controls.Add(TextBox143)
        Panel13.Controls.Add(TextBox144)
        Panel13.Controls.Add(TextBox145)
        Panel13.Controls.Add(TextBox146)
        Panel13.Controls.Add(TextBox147)
        Panel13.Controls.Add(TextBox148)
        Panel13.Controls.Add(TextBox149)
        Panel13.Controls.Add(TextBox150)
        Panel13.Controls.Add(TextBox151)
        Panel13.Controls.Add(TextBox152)
        Panel13.Controls.Add(TextBox153)
        Panel13.Controls.Add(TextBox154)
        Panel13.Controls.Add(TextBox155)
        Panel13.Controls.Add(TextBox156)
        Panel13.Controls.Add(TextBox157)
        Panel13.Controls.Add(TextBox158)
        Panel13.Controls.Add(TextBox159)
        Panel13.Controls.Add(TextBox160)
        Panel13.Controls.Add(TextBox161)
        Panel13.Controls.Add(TextBox162)
        Panel13.Controls.Add(TextBox163)
        Panel13.Controls.Add(TextBox164)
        Panel13.Controls.Add(TextBox165)
        Panel13.Controls.Add(TextBox166)
        Panel13.Controls.Add(TextBox167)
        Panel13.Controls.Add(TextBox168)
        Panel13.Location = New System.Drawing.Point(368, 332)
        Panel13.Name = "Panel13"
        Panel13.Size = New System.Drawing.Size(19, 19)
        Panel13.TabIndex = 132
        TextBox123.Location = New System.Drawing.Point(496, 138)
        TextBox123.Name = "TextBox123"
        TextBox123.Size = New System.Drawing.Size(25, 20)
        TextBox123.TabIndex = 108
        TextBox124.Location = New System.Drawing.Point(128, 198)
        TextBox124.Name = "TextBox124"
        TextBox124.Size = New System.Drawing.Size(31, 20)
        TextBox124.TabIndex = 97
        TextBox125.Location = New System.Drawing.Point(164, 198)
        TextBox125.Name = "TextBox125"
        TextBox125.Size = New System.Drawing.Size(31, 20)
        TextBox125.TabIndex = 98
        TextBox126.Location = New System.Drawing.Point(202, 198)
        TextBox126.Name = "TextBox126"
        TextBox126.Size = New System.Drawing.Size(31, 20)
        TextBox126.TabIndex = 99
        TextBox127.Location = New System.Drawing.Point(239, 198)
        TextBox127.Name = "TextBox127"
        TextBox127.Size = New System.Drawing.Size(31, 20)
        TextBox127.TabIndex = 100
        TextBox128.Location = New System.Drawing.Point(283, 197)
        TextBox128.Name = "TextBox128"
        TextBox128.Size = New System.Drawing.Size(31, 20)
        TextBox128.TabIndex = 101
        TextBox129.Location = New System.Drawing.Point(316, 198)
        TextBox129.Name = "TextBox129"
        TextBox129.Size = New System.Drawing.Size(31, 20)
        TextBox129.TabIndex = 102
        TextBox130.Location = New System.Drawing.Point(353, 198)
        TextBox130.Name = "TextBox130"
        TextBox130.Size = New System.Drawing.Size(31, 20)
        TextBox130.TabIndex = 103
        TextBox131.Location = New System.Drawing.Point(390, 198)
        TextBox131.Name = "TextBox131"
        TextBox131.Size = New System.Drawing.Size(31, 20)
        TextBox131.TabIndex = 104
        TextBox132.Location = New System.Drawing.Point(427, 198)
        TextBox132.Name = "TextBox132"
        TextBox132.Size = New System.Drawing.Size(31, 20)
        TextBox132.TabIndex = 105
        TextBox133.Location = New System.Drawing.Point(464, 197)
        TextBox133.Name = "TextBox133"
        TextBox133.Size = New System.Drawing.Size(31, 20)
        TextBox133.TabIndex = 106
        TextBox134.Location = New System.Drawing.Point(350, 171)
        TextBox134.Name = "TextBox134"
        TextBox134.Size = New System.Drawing.Size(29, 20)
        TextBox134.TabIndex = 95
        TextBox135.Location = New System.Drawing.Point(459, 172)
        TextBox135.MaxLength = 1
        TextBox135.Name = "TextBox135"
        TextBox135.Size = New System.Drawing.Size(31, 20)
        TextBox135.TabIndex = 82
        TextBox136.Location = New System.Drawing.Point(127, 172)
        TextBox136.MaxLength = 1
        TextBox136.Name = "TextBox136"
        TextBox136.Size = New System.Drawing.Size(31, 20)
        TextBox136.TabIndex = 83
        TextBox137.Location = New System.Drawing.Point(165, 172)
        TextBox137.MaxLength = 1
        TextBox137.Name = "TextBox137"
        TextBox137.Size = New System.Drawing.Size(31, 20)
        TextBox137.TabIndex = 84
        TextBox138.Location = New System.Drawing.Point(202, 172)
        TextBox138.MaxLength = 1
        TextBox138.Name = "TextBox138"
        TextBox138.Size = New System.Drawing.Size(31, 20)
        TextBox138.TabIndex = 85
        TextBox139.Location = New System.Drawing.Point(243, 172)
        TextBox139.MaxLength = 1
        TextBox139.Name = "TextBox139"
        TextBox139.Size = New System.Drawing.Size(31, 20)
        TextBox139.TabIndex = 86
        TextBox140.Location = New System.Drawing.Point(278, 171)
        TextBox140.MaxLength = 1
        TextBox140.Name = "TextBox140"
        TextBox140.Size = New System.Drawing.Size(31, 20)
        TextBox140.TabIndex = 87
        TextBox141.Location = New System.Drawing.Point(312, 171)
        TextBox141.MaxLength = 1
        TextBox141.Name = "TextBox141"
        TextBox141.Size = New System.Drawing.Size(32, 20)
        TextBox141.TabIndex = 88
        TextBox142.Location = New System.Drawing.Point(385, 172)
        TextBox142.MaxLength = 1
        TextBox142.Name = "TextBox142"
        TextBox142.Size = New System.Drawing.Size(31, 20)
        TextBox142.TabIndex = 90
        TextBox143.Location = New System.Drawing.Point(422, 172)
        TextBox143.MaxLength = 1
        TextBox143.Name = "TextBox143"
        TextBox143.Size = New System.Drawing.Size(31, 20)
        TextBox143.TabIndex = 91
        TextBox144.Location = New System.Drawing.Point(124, 98)
        TextBox144.MaxLength = 1
        TextBox144.Name = "TextBox144"
        TextBox144.Size = New System.Drawing.Size(31, 20)
        TextBox144.TabIndex = 62
        TextBox145.Location = New System.Drawing.Point(163, 98)
        TextBox145.MaxLength = 1
        TextBox145.Name = "TextBox145"
        TextBox145.Size = New System.Drawing.Size(31, 20)
        TextBox145.TabIndex = 63
        TextBox146.Location = New System.Drawing.Point(201, 98)
        TextBox146.MaxLength = 1
        TextBox146.Name = "TextBox146"
        TextBox146.Size = New System.Drawing.Size(31, 20)
        TextBox146.TabIndex = 64
        TextBox147.Location = New System.Drawing.Point(238, 98)
        TextBox147.MaxLength = 1
        TextBox147.Name = "TextBox147"
        TextBox147.Size = New System.Drawing.Size(31, 20)
        TextBox147.TabIndex = 65
        TextBox148.Location = New System.Drawing.Point(275, 98)
        TextBox148.MaxLength = 1
        TextBox148.Name = "TextBox148"
        TextBox148.Size = New System.Drawing.Size(31, 20)
        TextBox148.TabIndex = 66
        TextBox149.Location = New System.Drawing.Point(312, 98)
        TextBox149.MaxLength = 1
        TextBox149.Name = "TextBox149"
        TextBox149.Size = New System.Drawing.Size(31, 20)
        TextBox149.TabIndex = 67
        TextBox150.Location = New System.Drawing.Point(349, 98)
        TextBox150.MaxLength = 1
        TextBox150.Name = "TextBox150"
        TextBox150.Size = New System.Drawing.Size(31, 20)
        TextBox150.TabIndex = 68
        TextBox151.Location = New System.Drawing.Point(385, 98)
        TextBox151.MaxLength = 1
        TextBox151.Name = "TextBox151"
        TextBox151.Size = New System.Drawing.Size(31, 20)
        TextBox151.TabIndex = 69
        TextBox152.Location = New System.Drawing.Point(422, 98)
        TextBox152.MaxLength = 1
        TextBox152.Name = "TextBox152"
        TextBox152.Size = New System.Drawing.Size(31, 20)
        TextBox152.TabIndex = 70
        TextBox153.BackColor = System.Drawing.SystemColors.HotTrack
        TextBox153.Location = New System.Drawing.Point(496, 98)
        TextBox153.MaxLength = 1
        TextBox153.Name = "TextBox153"
        TextBox153.Size = New System.Drawing.Size(31, 20)
        TextBox153.TabIndex = 71
        TextBox154.Location = New System.Drawing.Point(124, 138)
        TextBox154.MaxLength = 1
        TextBox154.Name = "TextBox154"
        TextBox154.Size = New System.Drawing.Size(31, 20)
        TextBox154.TabIndex = 72
        TextBox155.Location = New System.Drawing.Point(164, 138)
        TextBox155.MaxLength = 1
        TextBox155.Name = "TextBox155"
        TextBox155.Size = New System.Drawing.Size(31, 20)
        TextBox155.TabIndex = 73
        TextBox156.Location = New System.Drawing.Point(202, 138)
        TextBox156.MaxLength = 1
        TextBox156.Name = "TextBox156"
        TextBox156.Size = New System.Drawing.Size(31, 20)
        TextBox156.TabIndex = 74
        TextBox157.Location = New System.Drawing.Point(239, 138)
        TextBox157.MaxLength = 1
        TextBox157.Name = "TextBox157"
        TextBox157.Size = New System.Drawing.Size(31, 20)
        TextBox157.TabIndex = 75
        TextBox158.Location = New System.Drawing.Point(280, 138)
        TextBox158.MaxLength = 1
        TextBox158.Name = "TextBox158"
        TextBox158.Size = New System.Drawing.Size(31, 20)
        TextBox158.TabIndex = 76
        TextBox159.Location = New System.Drawing.Point(315, 137)
        TextBox159.MaxLength = 1
        TextBox159.Name = "TextBox159"
        TextBox159.Size = New System.Drawing.Size(31, 20)
        TextBox159.TabIndex = 77
        TextBox160.BackColor = System.Drawing.SystemColors.HotTrack
        TextBox160.Location = New System.Drawing.Point(349, 137)
        TextBox160.MaxLength = 1
        TextBox160.Name = "TextBox160"
        TextBox160.Size = New System.Drawing.Size(31, 20)
        TextBox160.TabIndex = 78
        TextBox161.BackColor = System.Drawing.SystemColors.HotTrack
        TextBox161.Location = New System.Drawing.Point(385, 138)
        TextBox161.MaxLength = 1
        TextBox161.Name = "TextBox161"
        TextBox161.Size = New System.Drawing.Size(31, 20)
        TextBox161.TabIndex = 79
        TextBox162.BackColor = System.Drawing.SystemColors.HotTrack
        TextBox162.Location = New System.Drawing.Point(422, 137)
        TextBox162.MaxLength = 1
        TextBox162.Name = "TextBox162"
        TextBox162.Size = New System.Drawing.Size(31, 20)
        TextBox162.TabIndex = 80
        TextBox163.BackColor = System.Drawing.SystemColors.HotTrack
        TextBox163.Location = New System.Drawing.Point(459, 138)
        TextBox163.MaxLength = 1
        TextBox163.Name = "TextBox163"
        TextBox163.Size = New System.Drawing.Size(31, 20)
        TextBox163.TabIndex = 81
        TextBox164.Location = New System.Drawing.Point(397, 54)
        TextBox164.Name = "TextBox164"
        TextBox164.Size = New System.Drawing.Size(111, 20)
        TextBox164.TabIndex = 53
        TextBox165.Location = New System.Drawing.Point(268, 54)
        TextBox165.Name = "TextBox165"
        TextBox165.Size = New System.Drawing.Size(111, 20)
        TextBox165.TabIndex = 52
        TextBox166.Location = New System.Drawing.Point(139, 54)
        TextBox166.Name = "TextBox166"
        TextBox166.Size = New System.Drawing.Size(111, 20)
        TextBox166.TabIndex = 51
        TextBox167.Location = New System.Drawing.Point(10, 54)
        TextBox167.Name = "TextBox167"
        TextBox167.Size = New System.Drawing.Size(111, 20)
        TextBox167.TabIndex = 50
        TextBox168.Location = New System.Drawing.Point(10, 11)
        TextBox168.Name = "TextBox168"
        TextBox168.Size = New System.Drawing.Size(129, 20)
        TextBox168.TabIndex = 5
        Panel14.Controls.Add(txtMin)
        Panel14.Controls.Add(TxtH)
        Panel14.Controls.Add(txtMo)
        Panel14.Controls.Add(txtDt)
        Panel14.Controls.Add(TextBox169)
        Panel14.Controls.Add(TextBox170)
        Panel14.Controls.Add(TextBox171)
        Panel14.Location = New System.Drawing.Point(290, 302)
        Panel14.Name = "Panel14"
        Panel14.Size = New System.Drawing.Size(10, 10)
        Panel14.TabIndex = 131
        txtMin.Location = New System.Drawing.Point(22, 106)
        txtMin.Name = "txtMin"
        txtMin.Size = New System.Drawing.Size(100, 20)
        txtMin.TabIndex = 61
        TxtH.Location = New System.Drawing.Point(22, 80)
        TxtH.Name = "TxtH"
        TxtH.Size = New System.Drawing.Size(100, 20)
        TxtH.TabIndex = 60
        txtMo.Location = New System.Drawing.Point(118, 48)
        txtMo.Name = "txtMo"
        txtMo.Size = New System.Drawing.Size(100, 20)
        txtMo.TabIndex = 59
        txtDt.Location = New System.Drawing.Point(118, 22)
        txtDt.Name = "txtDt"
        txtDt.Size = New System.Drawing.Size(100, 20)
        txtDt.TabIndex = 58
        TextBox169.Location = New System.Drawing.Point(22, 238)
        TextBox169.Name = "TextBox169"
        TextBox169.Size = New System.Drawing.Size(100, 20)
        TextBox169.TabIndex = 56
        TextBox170.Location = New System.Drawing.Point(20, 212)
        TextBox170.Name = "TextBox170"
        TextBox170.Size = New System.Drawing.Size(100, 20)
        TextBox170.TabIndex = 55
        TextBox171.Location = New System.Drawing.Point(20, 186)
        TextBox171.Name = "TextBox171"
        TextBox171.Size = New System.Drawing.Size(100, 20)
        TextBox171.TabIndex = 54
        Panel15.Controls.Add(txtPK4)
        Panel15.Controls.Add(txtPK3)
        Panel15.Controls.Add(txtPK2)
        Panel15.Controls.Add(txtPK1)
        Panel15.Location = New System.Drawing.Point(335, 327)
        Panel15.Name = "Panel15"
        Panel15.Size = New System.Drawing.Size(12, 13)
        Panel15.TabIndex = 130
        txtPK4.Location = New System.Drawing.Point(414, 15)
        txtPK4.MaxLength = 6
        txtPK4.Name = "txtPK4"
        txtPK4.Size = New System.Drawing.Size(108, 20)
        txtPK4.TabIndex = 94
        txtPK3.Location = New System.Drawing.Point(300, 15)
        txtPK3.MaxLength = 6
        txtPK3.Name = "txtPK3"
        txtPK3.Size = New System.Drawing.Size(108, 20)
        txtPK3.TabIndex = 93
        txtPK2.Location = New System.Drawing.Point(175, 15)
        txtPK2.MaxLength = 6
        txtPK2.Name = "txtPK2"
        txtPK2.Size = New System.Drawing.Size(108, 20)
        txtPK2.TabIndex = 92
        txtPK1.Location = New System.Drawing.Point(40, 15)
        txtPK1.MaxLength = 6
        txtPK1.Name = "txtPK1"
        txtPK1.Size = New System.Drawing.Size(108, 20)
        txtPK1.TabIndex = 89
        PnlSbColmn.Controls.Add(ComboBox18)
        PnlSbColmn.Controls.Add(ComboBox17)
        PnlSbColmn.Controls.Add(ComboBox16)
        PnlSbColmn.Controls.Add(Label15)
        PnlSbColmn.Controls.Add(Label13)
        PnlSbColmn.Controls.Add(Label14)
        PnlSbColmn.Location = New System.Drawing.Point(114, 293)
        PnlSbColmn.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        PnlSbColmn.Name = "PnlSbColmn"
        PnlSbColmn.Size = New System.Drawing.Size(10, 10)
        PnlSbColmn.TabIndex = 31
        ComboBox18.FormattingEnabled = True
        ComboBox18.Items.AddRange(New Object() {"Group name", "Sub group name", "Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        ComboBox18.Location = New System.Drawing.Point(115, 149)
        ComboBox18.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        ComboBox18.Name = "ComboBox18"
        ComboBox18.Size = New System.Drawing.Size(199, 21)
        ComboBox18.TabIndex = 17
        ComboBox17.FormattingEnabled = True
        ComboBox17.Items.AddRange(New Object() {"Group name", "Sub group name", "Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        ComboBox17.Location = New System.Drawing.Point(133, 183)
        ComboBox17.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        ComboBox17.Name = "ComboBox17"
        ComboBox17.Size = New System.Drawing.Size(199, 21)
        ComboBox17.TabIndex = 19
        ComboBox16.FormattingEnabled = True
        ComboBox16.Items.AddRange(New Object() {"Group name", "Sub group name", "Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        ComboBox16.Location = New System.Drawing.Point(115, 53)
        ComboBox16.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        ComboBox16.Name = "ComboBox16"
        ComboBox16.Size = New System.Drawing.Size(199, 21)
        ComboBox16.TabIndex = 21
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(61, 92)
        Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(51, 13)
        Label15.TabIndex = 16
        Label15.Text = "Column 9"
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(55, 65)
        Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(57, 13)
        Label13.TabIndex = 20
        Label13.Text = "Column 11"
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(45, 177)
        Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(57, 13)
        Label14.TabIndex = 18
        Label14.Text = "Column 10"
        Panel28.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Panel28.Controls.Add(Label98)
        Panel28.Location = New System.Drawing.Point(0, 1)
        Panel28.Name = "Panel28"
        Panel28.Size = New System.Drawing.Size(925, 37)
        Panel28.TabIndex = 295
        Label98.AutoSize = True
        Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label98.ForeColor = System.Drawing.Color.Yellow
        Label98.Location = New System.Drawing.Point(429, 8)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(178, 24)
        Label98.TabIndex = 0
        Label98.Text = "Import your contacts"
        PictureBox3.Image = Global.eDiary4U.My.Resources.Resources.tit
        PictureBox3.Location = New System.Drawing.Point(0, 343)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New System.Drawing.Size(249, 198)
        PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox3.TabIndex = 186
        PictureBox3.TabStop = False
        AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ClientSize = New System.Drawing.Size(925, 573)
        Controls.Add(Panel4)
        Margin = New System.Windows.Forms.Padding(2)
        Name = "ImpContacts"
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Text = "ImpContacts"
        WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(BVFngDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DJTooP279LKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GPT1257jwpsenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(OhfeiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NOGDcgw_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GDggBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Panel4.ResumeLayout(False)
        Panel7.ResumeLayout(False)
        Panel8.ResumeLayout(False)
        CType(DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        CType(VdbjkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(INPSmcdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Panel9.ResumeLayout(False)
        Panel9.PerformLayout()
        CType(PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Panel16.ResumeLayout(False)
        Panel16.PerformLayout()
        Panel17.ResumeLayout(False)
        Panel17.PerformLayout()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel10.ResumeLayout(False)
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        pnlCon.ResumeLayout(False)
        pnlCon.PerformLayout()
        Panel12.ResumeLayout(False)
        Panel12.PerformLayout()
        Panel13.ResumeLayout(False)
        Panel13.PerformLayout()
        Panel14.ResumeLayout(False)
        Panel14.PerformLayout()
        Panel15.ResumeLayout(False)
        Panel15.PerformLayout()
        PnlSbColmn.ResumeLayout(False)
        PnlSbColmn.PerformLayout()
        Panel28.ResumeLayout(False)
        Panel28.PerformLayout()
        CType(PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)

    End Sub

End Class
