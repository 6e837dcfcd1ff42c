Imports ProcItemForm
Imports FZ_FormBase
Imports FZ_CustomControl


Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm


    ''' <summary>
    ''' Builds the 180 ImageWindowS controls img000 to img354 (36 rows of 5) on pnlView in three
    ''' steps. First it creates them, then it gives them common starting values, and then it adds
    ''' them to the panel. The final loop places, numbers and wires each window from its name alone.
    ''' The name pattern "img" + two-digit row + one-digit column is the only link between a window
    ''' and its cell in the grid.
    ''' </summary>
    Private Sub SetImageWindow()
        ' Field names run through rows 00 to 35 and columns 0 to 4 with no gaps, so subNo covers 1
        ' to 180 exactly once. Adding a window takes a new line here, a property block and a
        ' Controls.Add line, all using a name in the same pattern.
        img000 = New ImageWindowS()
        img001 = New ImageWindowS()
        img002 = New ImageWindowS()
        img003 = New ImageWindowS()
        img004 = New ImageWindowS()
        ' Row 1 holds img010 to img014. All five end up at y 38 * 1 + 15 = 53 and get subNo 6 to
        ' 10.
        img010 = New ImageWindowS()
        img011 = New ImageWindowS()
        img012 = New ImageWindowS()
        img013 = New ImageWindowS()
        img014 = New ImageWindowS()
        ' Row 2 holds img020 to img024. All five end up at y 38 * 2 + 15 = 91 and get subNo 11 to
        ' 15.
        img020 = New ImageWindowS()
        img021 = New ImageWindowS()
        img022 = New ImageWindowS()
        img023 = New ImageWindowS()
        img024 = New ImageWindowS()
        ' Row 3 holds img030 to img034. All five end up at y 38 * 3 + 15 = 129 and get subNo 16 to
        ' 20.
        img030 = New ImageWindowS()
        img031 = New ImageWindowS()
        img032 = New ImageWindowS()
        img033 = New ImageWindowS()
        img034 = New ImageWindowS()
        ' Row 4 holds img040 to img044. All five end up at y 38 * 4 + 15 = 167 and get subNo 21 to
        ' 25.
        img040 = New ImageWindowS()
        img041 = New ImageWindowS()
        img042 = New ImageWindowS()
        img043 = New ImageWindowS()
        img044 = New ImageWindowS()
        ' Row 5 holds img050 to img054. All five end up at y 38 * 5 + 15 = 205 and get subNo 26 to
        ' 30.
        img050 = New ImageWindowS()
        img051 = New ImageWindowS()
        img052 = New ImageWindowS()
        img053 = New ImageWindowS()
        img054 = New ImageWindowS()
        ' Row 6 holds img060 to img064. All five end up at y 38 * 6 + 15 = 243 and get subNo 31 to
        ' 35.
        img060 = New ImageWindowS()
        img061 = New ImageWindowS()
        img062 = New ImageWindowS()
        img063 = New ImageWindowS()
        img064 = New ImageWindowS()
        ' Row 7 holds img070 to img074. All five end up at y 38 * 7 + 15 = 281 and get subNo 36 to
        ' 40.
        img070 = New ImageWindowS()
        img071 = New ImageWindowS()
        img072 = New ImageWindowS()
        img073 = New ImageWindowS()
        img074 = New ImageWindowS()
        ' Row 8 holds img080 to img084. All five end up at y 38 * 8 + 15 = 319 and get subNo 41 to
        ' 45.
        img080 = New ImageWindowS()
        img081 = New ImageWindowS()
        img082 = New ImageWindowS()
        img083 = New ImageWindowS()
        img084 = New ImageWindowS()
        ' Row 9 holds img090 to img094. All five end up at y 38 * 9 + 15 = 357 and get subNo 46 to
        ' 50.
        img090 = New ImageWindowS()
        img091 = New ImageWindowS()
        img092 = New ImageWindowS()
        img093 = New ImageWindowS()
        img094 = New ImageWindowS()
        ' Row 10 holds img100 to img104. All five end up at y 38 * 10 + 15 = 395 and get subNo 51
        ' to 55.
        img100 = New ImageWindowS()
        img101 = New ImageWindowS()
        img102 = New ImageWindowS()
        img103 = New ImageWindowS()
        img104 = New ImageWindowS()
        ' Row 11 holds img110 to img114, the last row of the first block. All five end up at y 38
        ' * 11 + 15 = 433 and get subNo 56 to 60.
        img110 = New ImageWindowS()
        img111 = New ImageWindowS()
        img112 = New ImageWindowS()
        img113 = New ImageWindowS()
        img114 = New ImageWindowS()
        ' From img120 on, the windows fill the second block: rows 12-23, subNo 61-120.
        img120 = New ImageWindowS()
        img121 = New ImageWindowS()
        img122 = New ImageWindowS()
        img123 = New ImageWindowS()
        img124 = New ImageWindowS()
        ' Row 13 holds img130 to img134. All five end up at y 38 * 13 + 15 - 456 = 53, the same
        ' height as row 1, and get subNo 66 to 70.
        img130 = New ImageWindowS()
        img131 = New ImageWindowS()
        img132 = New ImageWindowS()
        img133 = New ImageWindowS()
        img134 = New ImageWindowS()
        ' Row 14 holds img140 to img144. All five end up at y 38 * 14 + 15 - 456 = 91 and get
        ' subNo 71 to 75.
        img140 = New ImageWindowS()
        img141 = New ImageWindowS()
        img142 = New ImageWindowS()
        img143 = New ImageWindowS()
        img144 = New ImageWindowS()
        ' Row 15 holds img150 to img154. All five end up at y 38 * 15 + 15 - 456 = 129 and get
        ' subNo 76 to 80.
        img150 = New ImageWindowS()
        img151 = New ImageWindowS()
        img152 = New ImageWindowS()
        img153 = New ImageWindowS()
        img154 = New ImageWindowS()
        ' Row 16 holds img160 to img164. All five end up at y 38 * 16 + 15 - 456 = 167 and get
        ' subNo 81 to 85.
        img160 = New ImageWindowS()
        img161 = New ImageWindowS()
        img162 = New ImageWindowS()
        img163 = New ImageWindowS()
        img164 = New ImageWindowS()
        ' Row 17 holds img170 to img174. All five end up at y 38 * 17 + 15 - 456 = 205 and get
        ' subNo 86 to 90.
        img170 = New ImageWindowS()
        img171 = New ImageWindowS()
        img172 = New ImageWindowS()
        img173 = New ImageWindowS()
        img174 = New ImageWindowS()
        ' Row 18 holds img180 to img184. All five end up at y 38 * 18 + 15 - 456 = 243 and get
        ' subNo 91 to 95.
        img180 = New ImageWindowS()
        img181 = New ImageWindowS()
        img182 = New ImageWindowS()
        img183 = New ImageWindowS()
        img184 = New ImageWindowS()
        ' Row 19 holds img190 to img194. All five end up at y 38 * 19 + 15 - 456 = 281 and get
        ' subNo 96 to 100.
        img190 = New ImageWindowS()
        img191 = New ImageWindowS()
        img192 = New ImageWindowS()
        img193 = New ImageWindowS()
        img194 = New ImageWindowS()
        ' Row 20 holds img200 to img204. All five end up at y 38 * 20 + 15 - 456 = 319 and get
        ' subNo 101 to 105.
        img200 = New ImageWindowS()
        img201 = New ImageWindowS()
        img202 = New ImageWindowS()
        img203 = New ImageWindowS()
        img204 = New ImageWindowS()
        ' Row 21 holds img210 to img214. All five end up at y 38 * 21 + 15 - 456 = 357 and get
        ' subNo 106 to 110.
        img210 = New ImageWindowS()
        img211 = New ImageWindowS()
        img212 = New ImageWindowS()
        img213 = New ImageWindowS()
        img214 = New ImageWindowS()
        ' Row 22 holds img220 to img224. All five end up at y 38 * 22 + 15 - 456 = 395 and get
        ' subNo 111 to 115.
        img220 = New ImageWindowS()
        img221 = New ImageWindowS()
        img222 = New ImageWindowS()
        img223 = New ImageWindowS()
        img224 = New ImageWindowS()
        ' Row 23 holds img230 to img234, the last row of the second block. All five end up at y 38
        ' * 23 + 15 - 456 = 433 and get subNo 116 to 120.
        img230 = New ImageWindowS()
        img231 = New ImageWindowS()
        img232 = New ImageWindowS()
        img233 = New ImageWindowS()
        img234 = New ImageWindowS()
        ' From img240 on, the windows fill the third block: rows 24-35, subNo 121-180.
        img240 = New ImageWindowS()
        img241 = New ImageWindowS()
        img242 = New ImageWindowS()
        img243 = New ImageWindowS()
        img244 = New ImageWindowS()
        ' Row 25 holds img250 to img254. All five end up at y 38 * 25 + 15 - 912 = 53 and get
        ' subNo 126 to 130.
        img250 = New ImageWindowS()
        img251 = New ImageWindowS()
        img252 = New ImageWindowS()
        img253 = New ImageWindowS()
        img254 = New ImageWindowS()
        ' Row 26 holds img260 to img264. All five end up at y 38 * 26 + 15 - 912 = 91 and get
        ' subNo 131 to 135.
        img260 = New ImageWindowS()
        img261 = New ImageWindowS()
        img262 = New ImageWindowS()
        img263 = New ImageWindowS()
        img264 = New ImageWindowS()
        ' Row 27 holds img270 to img274. All five end up at y 38 * 27 + 15 - 912 = 129 and get
        ' subNo 136 to 140.
        img270 = New ImageWindowS()
        img271 = New ImageWindowS()
        img272 = New ImageWindowS()
        img273 = New ImageWindowS()
        img274 = New ImageWindowS()
        ' Row 28 holds img280 to img284. All five end up at y 38 * 28 + 15 - 912 = 167 and get
        ' subNo 141 to 145.
        img280 = New ImageWindowS()
        img281 = New ImageWindowS()
        img282 = New ImageWindowS()
        img283 = New ImageWindowS()
        img284 = New ImageWindowS()
        ' Row 29 holds img290 to img294. All five end up at y 38 * 29 + 15 - 912 = 205 and get
        ' subNo 146 to 150.
        img290 = New ImageWindowS()
        img291 = New ImageWindowS()
        img292 = New ImageWindowS()
        img293 = New ImageWindowS()
        img294 = New ImageWindowS()
        ' Row 30 holds img300 to img304. All five end up at y 38 * 30 + 15 - 912 = 243 and get
        ' subNo 151 to 155.
        img300 = New ImageWindowS()
        img301 = New ImageWindowS()
        img302 = New ImageWindowS()
        img303 = New ImageWindowS()
        img304 = New ImageWindowS()
        ' Row 31 holds img310 to img314. All five end up at y 38 * 31 + 15 - 912 = 281 and get
        ' subNo 156 to 160.
        img310 = New ImageWindowS()
        img311 = New ImageWindowS()
        img312 = New ImageWindowS()
        img313 = New ImageWindowS()
        img314 = New ImageWindowS()
        ' Row 32 holds img320 to img324. All five end up at y 38 * 32 + 15 - 912 = 319 and get
        ' subNo 161 to 165.
        img320 = New ImageWindowS()
        img321 = New ImageWindowS()
        img322 = New ImageWindowS()
        img323 = New ImageWindowS()
        img324 = New ImageWindowS()
        ' Row 33 holds img330 to img334. All five end up at y 38 * 33 + 15 - 912 = 357 and get
        ' subNo 166 to 170.
        img330 = New ImageWindowS()
        img331 = New ImageWindowS()
        img332 = New ImageWindowS()
        img333 = New ImageWindowS()
        img334 = New ImageWindowS()
        ' Row 34 holds img340 to img344. All five end up at y 38 * 34 + 15 - 912 = 395 and get
        ' subNo 171 to 175.
        img340 = New ImageWindowS()
        img341 = New ImageWindowS()
        img342 = New ImageWindowS()
        img343 = New ImageWindowS()
        img344 = New ImageWindowS()
        ' Row 35 holds img350 to img354, the last row of the grid. All five end up at y 38 * 35 +
        ' 15 - 912 = 433 and get subNo 176 to 180.
        img350 = New ImageWindowS()
        img351 = New ImageWindowS()
        img352 = New ImageWindowS()
        img353 = New ImageWindowS()
        img354 = New ImageWindowS()
        'img000
        Me.img000.BackColor = System.Drawing.Color.Black
        ' The loop at the end replaces Location, subNo and unitNo for every window. The values set
        ' for those three in these blocks therefore do not last, and grid positions come only from
        ' the formulas in the loop.
        Me.img000.Location = New System.Drawing.Point(0, 0)
        ' The loop leaves magnification, origin, throughDisp, BackColor and Size alone, so every
        ' window keeps the values set for them in these blocks.
        Me.img000.magnification = -1.0R
        ' Name must match the field name in the pattern "img" + two-digit row + one-digit column.
        ' The loop at the end reads the row and column from this string, and nothing else decides
        ' where a window goes or which subNo it gets.
        Me.img000.Name = "img000"
        Me.img000.origin = New System.Drawing.Point(0, 0)
        ' The loop lays out windows 35 pixels apart across and 38 pixels apart down, which fits
        ' this 32 by 32 size. A width above 35 or a height above 38 would make neighbouring
        ' windows overlap.
        Me.img000.Size = New System.Drawing.Size(32, 32)
        ' No window keeps subNo 0, because the loop gives each one a number from 1 to 180.
        Me.img000.subNo = 0
        ' Every window has TabIndex 8, so TabIndex gives no order among them.
        Me.img000.TabIndex = 8
        Me.img000.throughDisp = False
        ' The -1 lasts only until the loop at the end copies the form's unitNo. Code that reads a
        ' window's unitNo before this method reaches the loop sees -1.
        Me.img000.unitNo = -1
        'img001
        Me.img001.BackColor = System.Drawing.Color.Black
        ' The loop moves img001 to (65, 15), row 0 column 1 of the first block, with subNo 2.
        Me.img001.Location = New System.Drawing.Point(0, 0)
        Me.img001.magnification = -1.0R
        Me.img001.Name = "img001"
        Me.img001.origin = New System.Drawing.Point(0, 0)
        Me.img001.Size = New System.Drawing.Size(32, 32)
        Me.img001.subNo = 0
        Me.img001.TabIndex = 8
        Me.img001.throughDisp = False
        Me.img001.unitNo = -1
        'img002
        Me.img002.BackColor = System.Drawing.Color.Black
        ' The loop moves img002 to (100, 15), row 0 column 2, with subNo 3.
        Me.img002.Location = New System.Drawing.Point(0, 0)
        Me.img002.magnification = -1.0R
        Me.img002.Name = "img002"
        Me.img002.origin = New System.Drawing.Point(0, 0)
        Me.img002.Size = New System.Drawing.Size(32, 32)
        Me.img002.subNo = 0
        Me.img002.TabIndex = 8
        Me.img002.throughDisp = False
        Me.img002.unitNo = -1
        'img003
        Me.img003.BackColor = System.Drawing.Color.Black
        ' The loop moves img003 to (135, 15), row 0 column 3, with subNo 4.
        Me.img003.Location = New System.Drawing.Point(0, 0)
        Me.img003.magnification = -1.0R
        Me.img003.Name = "img003"
        Me.img003.origin = New System.Drawing.Point(0, 0)
        Me.img003.Size = New System.Drawing.Size(32, 32)
        Me.img003.subNo = 0
        Me.img003.TabIndex = 8
        Me.img003.throughDisp = False
        Me.img003.unitNo = -1
        'img004
        Me.img004.BackColor = System.Drawing.Color.Black
        ' The loop moves img004 to (170, 15), row 0 column 4, with subNo 5.
        Me.img004.Location = New System.Drawing.Point(0, 0)
        Me.img004.magnification = -1.0R
        Me.img004.Name = "img004"
        Me.img004.origin = New System.Drawing.Point(0, 0)
        Me.img004.Size = New System.Drawing.Size(32, 32)
        Me.img004.subNo = 0
        Me.img004.TabIndex = 8
        Me.img004.throughDisp = False
        Me.img004.unitNo = -1
        'img010
        Me.img010.BackColor = System.Drawing.Color.Black
        ' The loop moves img010 to (30, 53), row 1 column 0, with subNo 6.
        Me.img010.Location = New System.Drawing.Point(0, 0)
        Me.img010.magnification = -1.0R
        Me.img010.Name = "img010"
        Me.img010.origin = New System.Drawing.Point(0, 0)
        Me.img010.Size = New System.Drawing.Size(32, 32)
        Me.img010.subNo = 0
        Me.img010.TabIndex = 8
        Me.img010.throughDisp = False
        Me.img010.unitNo = -1
        'img011
        Me.img011.BackColor = System.Drawing.Color.Black
        ' The loop moves img011 to (65, 53), row 1 column 1, with subNo 7.
        Me.img011.Location = New System.Drawing.Point(0, 0)
        Me.img011.magnification = -1.0R
        Me.img011.Name = "img011"
        Me.img011.origin = New System.Drawing.Point(0, 0)
        Me.img011.Size = New System.Drawing.Size(32, 32)
        Me.img011.subNo = 0
        Me.img011.TabIndex = 8
        Me.img011.throughDisp = False
        Me.img011.unitNo = -1
        'img012
        Me.img012.BackColor = System.Drawing.Color.Black
        ' The loop moves img012 to (100, 53), row 1 column 2, with subNo 8.
        Me.img012.Location = New System.Drawing.Point(0, 0)
        Me.img012.magnification = -1.0R
        Me.img012.Name = "img012"
        Me.img012.origin = New System.Drawing.Point(0, 0)
        Me.img012.Size = New System.Drawing.Size(32, 32)
        Me.img012.subNo = 0
        Me.img012.TabIndex = 8
        Me.img012.throughDisp = False
        Me.img012.unitNo = -1
        'img013
        Me.img013.BackColor = System.Drawing.Color.Black
        ' The loop moves img013 to (135, 53), row 1 column 3, with subNo 9.
        Me.img013.Location = New System.Drawing.Point(0, 0)
        Me.img013.magnification = -1.0R
        Me.img013.Name = "img013"
        Me.img013.origin = New System.Drawing.Point(0, 0)
        Me.img013.Size = New System.Drawing.Size(32, 32)
        Me.img013.subNo = 0
        Me.img013.TabIndex = 8
        Me.img013.throughDisp = False
        Me.img013.unitNo = -1
        'img014
        Me.img014.BackColor = System.Drawing.Color.Black
        ' The loop moves img014 to (170, 53), row 1 column 4, with subNo 10.
        Me.img014.Location = New System.Drawing.Point(0, 0)
        Me.img014.magnification = -1.0R
        Me.img014.Name = "img014"
        Me.img014.origin = New System.Drawing.Point(0, 0)
        Me.img014.Size = New System.Drawing.Size(32, 32)
        Me.img014.subNo = 0
        Me.img014.TabIndex = 8
        Me.img014.throughDisp = False
        Me.img014.unitNo = -1
        'img020
        Me.img020.BackColor = System.Drawing.Color.Black
        ' The loop moves img020 to (30, 91), row 2 column 0, with subNo 11.
        Me.img020.Location = New System.Drawing.Point(0, 0)
        Me.img020.magnification = -1.0R
        Me.img020.Name = "img020"
        Me.img020.origin = New System.Drawing.Point(0, 0)
        Me.img020.Size = New System.Drawing.Size(32, 32)
        Me.img020.subNo = 0
        Me.img020.TabIndex = 8
        Me.img020.throughDisp = False
        Me.img020.unitNo = -1
        'img021
        Me.img021.BackColor = System.Drawing.Color.Black
        ' The loop moves img021 to (65, 91), row 2 column 1, with subNo 12.
        Me.img021.Location = New System.Drawing.Point(0, 0)
        Me.img021.magnification = -1.0R
        Me.img021.Name = "img021"
        Me.img021.origin = New System.Drawing.Point(0, 0)
        Me.img021.Size = New System.Drawing.Size(32, 32)
        Me.img021.subNo = 0
        Me.img021.TabIndex = 8
        Me.img021.throughDisp = False
        Me.img021.unitNo = -1
        'img022
        Me.img022.BackColor = System.Drawing.Color.Black
        ' The loop moves img022 to (100, 91), row 2 column 2, with subNo 13.
        Me.img022.Location = New System.Drawing.Point(0, 0)
        Me.img022.magnification = -1.0R
        Me.img022.Name = "img022"
        Me.img022.origin = New System.Drawing.Point(0, 0)
        Me.img022.Size = New System.Drawing.Size(32, 32)
        Me.img022.subNo = 0
        Me.img022.TabIndex = 8
        Me.img022.throughDisp = False
        Me.img022.unitNo = -1
        'img023
        Me.img023.BackColor = System.Drawing.Color.Black
        ' The loop moves img023 to (135, 91), row 2 column 3, with subNo 14.
        Me.img023.Location = New System.Drawing.Point(0, 0)
        Me.img023.magnification = -1.0R
        Me.img023.Name = "img023"
        Me.img023.origin = New System.Drawing.Point(0, 0)
        Me.img023.Size = New System.Drawing.Size(32, 32)
        Me.img023.subNo = 0
        Me.img023.TabIndex = 8
        Me.img023.throughDisp = False
        Me.img023.unitNo = -1
        'img024
        Me.img024.BackColor = System.Drawing.Color.Black
        ' The loop moves img024 to (170, 91), row 2 column 4, with subNo 15.
        Me.img024.Location = New System.Drawing.Point(0, 0)
        Me.img024.magnification = -1.0R
        Me.img024.Name = "img024"
        Me.img024.origin = New System.Drawing.Point(0, 0)
        Me.img024.Size = New System.Drawing.Size(32, 32)
        Me.img024.subNo = 0
        Me.img024.TabIndex = 8
        Me.img024.throughDisp = False
        Me.img024.unitNo = -1
        'img030
        Me.img030.BackColor = System.Drawing.Color.Black
        ' The loop moves img030 to (30, 129), row 3 column 0, with subNo 16.
        Me.img030.Location = New System.Drawing.Point(0, 0)
        Me.img030.magnification = -1.0R
        Me.img030.Name = "img030"
        Me.img030.origin = New System.Drawing.Point(0, 0)
        Me.img030.Size = New System.Drawing.Size(32, 32)
        Me.img030.subNo = 0
        Me.img030.TabIndex = 8
        Me.img030.throughDisp = False
        Me.img030.unitNo = -1
        'img031
        Me.img031.BackColor = System.Drawing.Color.Black
        ' The loop moves img031 to (65, 129), row 3 column 1, with subNo 17.
        Me.img031.Location = New System.Drawing.Point(0, 0)
        Me.img031.magnification = -1.0R
        Me.img031.Name = "img031"
        Me.img031.origin = New System.Drawing.Point(0, 0)
        Me.img031.Size = New System.Drawing.Size(32, 32)
        Me.img031.subNo = 0
        Me.img031.TabIndex = 8
        Me.img031.throughDisp = False
        Me.img031.unitNo = -1
        'img032
        Me.img032.BackColor = System.Drawing.Color.Black
        ' The loop moves img032 to (100, 129), row 3 column 2, with subNo 18.
        Me.img032.Location = New System.Drawing.Point(0, 0)
        Me.img032.magnification = -1.0R
        Me.img032.Name = "img032"
        Me.img032.origin = New System.Drawing.Point(0, 0)
        Me.img032.Size = New System.Drawing.Size(32, 32)
        Me.img032.subNo = 0
        Me.img032.TabIndex = 8
        Me.img032.throughDisp = False
        Me.img032.unitNo = -1
        'img033
        Me.img033.BackColor = System.Drawing.Color.Black
        ' The loop moves img033 to (135, 129), row 3 column 3, with subNo 19.
        Me.img033.Location = New System.Drawing.Point(0, 0)
        Me.img033.magnification = -1.0R
        Me.img033.Name = "img033"
        Me.img033.origin = New System.Drawing.Point(0, 0)
        Me.img033.Size = New System.Drawing.Size(32, 32)
        Me.img033.subNo = 0
        Me.img033.TabIndex = 8
        Me.img033.throughDisp = False
        Me.img033.unitNo = -1
        'img034
        Me.img034.BackColor = System.Drawing.Color.Black
        ' The loop moves img034 to (170, 129), row 3 column 4, with subNo 20.
        Me.img034.Location = New System.Drawing.Point(0, 0)
        Me.img034.magnification = -1.0R
        Me.img034.Name = "img034"
        Me.img034.origin = New System.Drawing.Point(0, 0)
        Me.img034.Size = New System.Drawing.Size(32, 32)
        Me.img034.subNo = 0
        Me.img034.TabIndex = 8
        Me.img034.throughDisp = False
        Me.img034.unitNo = -1
        'img040
        Me.img040.BackColor = System.Drawing.Color.Black
        ' The loop moves img040 to (30, 167), row 4 column 0, with subNo 21.
        Me.img040.Location = New System.Drawing.Point(0, 0)
        Me.img040.magnification = -1.0R
        Me.img040.Name = "img040"
        Me.img040.origin = New System.Drawing.Point(0, 0)
        Me.img040.Size = New System.Drawing.Size(32, 32)
        Me.img040.subNo = 0
        Me.img040.TabIndex = 8
        Me.img040.throughDisp = False
        Me.img040.unitNo = -1
        'img041
        Me.img041.BackColor = System.Drawing.Color.Black
        ' The loop moves img041 to (65, 167), row 4 column 1, with subNo 22.
        Me.img041.Location = New System.Drawing.Point(0, 0)
        Me.img041.magnification = -1.0R
        Me.img041.Name = "img041"
        Me.img041.origin = New System.Drawing.Point(0, 0)
        Me.img041.Size = New System.Drawing.Size(32, 32)
        Me.img041.subNo = 0
        Me.img041.TabIndex = 8
        Me.img041.throughDisp = False
        Me.img041.unitNo = -1
        'img042
        Me.img042.BackColor = System.Drawing.Color.Black
        ' The loop moves img042 to (100, 167), row 4 column 2, with subNo 23.
        Me.img042.Location = New System.Drawing.Point(0, 0)
        Me.img042.magnification = -1.0R
        Me.img042.Name = "img042"
        Me.img042.origin = New System.Drawing.Point(0, 0)
        Me.img042.Size = New System.Drawing.Size(32, 32)
        Me.img042.subNo = 0
        Me.img042.TabIndex = 8
        Me.img042.throughDisp = False
        Me.img042.unitNo = -1
        'img043
        Me.img043.BackColor = System.Drawing.Color.Black
        ' The loop moves img043 to (135, 167), row 4 column 3, with subNo 24.
        Me.img043.Location = New System.Drawing.Point(0, 0)
        Me.img043.magnification = -1.0R
        Me.img043.Name = "img043"
        Me.img043.origin = New System.Drawing.Point(0, 0)
        Me.img043.Size = New System.Drawing.Size(32, 32)
        Me.img043.subNo = 0
        Me.img043.TabIndex = 8
        Me.img043.throughDisp = False
        Me.img043.unitNo = -1
        'img044
        Me.img044.BackColor = System.Drawing.Color.Black
        ' The loop moves img044 to (170, 167), row 4 column 4, with subNo 25.
        Me.img044.Location = New System.Drawing.Point(0, 0)
        Me.img044.magnification = -1.0R
        Me.img044.Name = "img044"
        Me.img044.origin = New System.Drawing.Point(0, 0)
        Me.img044.Size = New System.Drawing.Size(32, 32)
        Me.img044.subNo = 0
        Me.img044.TabIndex = 8
        Me.img044.throughDisp = False
        Me.img044.unitNo = -1
        'img050
        Me.img050.BackColor = System.Drawing.Color.Black
        ' The loop moves img050 to (30, 205), row 5 column 0, with subNo 26.
        Me.img050.Location = New System.Drawing.Point(0, 0)
        Me.img050.magnification = -1.0R
        Me.img050.Name = "img050"
        Me.img050.origin = New System.Drawing.Point(0, 0)
        Me.img050.Size = New System.Drawing.Size(32, 32)
        Me.img050.subNo = 0
        Me.img050.TabIndex = 8
        Me.img050.throughDisp = False
        Me.img050.unitNo = -1
        'img051
        Me.img051.BackColor = System.Drawing.Color.Black
        ' The loop moves img051 to (65, 205), row 5 column 1, with subNo 27.
        Me.img051.Location = New System.Drawing.Point(0, 0)
        Me.img051.magnification = -1.0R
        Me.img051.Name = "img051"
        Me.img051.origin = New System.Drawing.Point(0, 0)
        Me.img051.Size = New System.Drawing.Size(32, 32)
        Me.img051.subNo = 0
        Me.img051.TabIndex = 8
        Me.img051.throughDisp = False
        Me.img051.unitNo = -1
        'img052
        Me.img052.BackColor = System.Drawing.Color.Black
        ' The loop moves img052 to (100, 205), row 5 column 2, with subNo 28.
        Me.img052.Location = New System.Drawing.Point(0, 0)
        Me.img052.magnification = -1.0R
        Me.img052.Name = "img052"
        Me.img052.origin = New System.Drawing.Point(0, 0)
        Me.img052.Size = New System.Drawing.Size(32, 32)
        Me.img052.subNo = 0
        Me.img052.TabIndex = 8
        Me.img052.throughDisp = False
        Me.img052.unitNo = -1
        'img053
        Me.img053.BackColor = System.Drawing.Color.Black
        ' The loop moves img053 to (135, 205), row 5 column 3, with subNo 29.
        Me.img053.Location = New System.Drawing.Point(0, 0)
        Me.img053.magnification = -1.0R
        Me.img053.Name = "img053"
        Me.img053.origin = New System.Drawing.Point(0, 0)
        Me.img053.Size = New System.Drawing.Size(32, 32)
        Me.img053.subNo = 0
        Me.img053.TabIndex = 8
        Me.img053.throughDisp = False
        Me.img053.unitNo = -1
        'img054
        Me.img054.BackColor = System.Drawing.Color.Black
        ' The loop moves img054 to (170, 205), row 5 column 4, with subNo 30.
        Me.img054.Location = New System.Drawing.Point(0, 0)
        Me.img054.magnification = -1.0R
        Me.img054.Name = "img054"
        Me.img054.origin = New System.Drawing.Point(0, 0)
        Me.img054.Size = New System.Drawing.Size(32, 32)
        Me.img054.subNo = 0
        Me.img054.TabIndex = 8
        Me.img054.throughDisp = False
        Me.img054.unitNo = -1
        'img060
        Me.img060.BackColor = System.Drawing.Color.Black
        ' The loop moves img060 to (30, 243), row 6 column 0, with subNo 31.
        Me.img060.Location = New System.Drawing.Point(0, 0)
        Me.img060.magnification = -1.0R
        Me.img060.Name = "img060"
        Me.img060.origin = New System.Drawing.Point(0, 0)
        Me.img060.Size = New System.Drawing.Size(32, 32)
        Me.img060.subNo = 0
        Me.img060.TabIndex = 8
        Me.img060.throughDisp = False
        Me.img060.unitNo = -1
        'img061
        Me.img061.BackColor = System.Drawing.Color.Black
        ' The loop moves img061 to (65, 243), row 6 column 1, with subNo 32.
        Me.img061.Location = New System.Drawing.Point(0, 0)
        Me.img061.magnification = -1.0R
        Me.img061.Name = "img061"
        Me.img061.origin = New System.Drawing.Point(0, 0)
        Me.img061.Size = New System.Drawing.Size(32, 32)
        Me.img061.subNo = 0
        Me.img061.TabIndex = 8
        Me.img061.throughDisp = False
        Me.img061.unitNo = -1
        'img062
        Me.img062.BackColor = System.Drawing.Color.Black
        ' The loop moves img062 to (100, 243), row 6 column 2, with subNo 33.
        Me.img062.Location = New System.Drawing.Point(0, 0)
        Me.img062.magnification = -1.0R
        Me.img062.Name = "img062"
        Me.img062.origin = New System.Drawing.Point(0, 0)
        Me.img062.Size = New System.Drawing.Size(32, 32)
        Me.img062.subNo = 0
        Me.img062.TabIndex = 8
        Me.img062.throughDisp = False
        Me.img062.unitNo = -1
        'img063
        Me.img063.BackColor = System.Drawing.Color.Black
        ' The loop moves img063 to (135, 243), row 6 column 3, with subNo 34.
        Me.img063.Location = New System.Drawing.Point(0, 0)
        Me.img063.magnification = -1.0R
        Me.img063.Name = "img063"
        Me.img063.origin = New System.Drawing.Point(0, 0)
        Me.img063.Size = New System.Drawing.Size(32, 32)
        Me.img063.subNo = 0
        Me.img063.TabIndex = 8
        Me.img063.throughDisp = False
        Me.img063.unitNo = -1
        'img064
        Me.img064.BackColor = System.Drawing.Color.Black
        ' The loop moves img064 to (170, 243), row 6 column 4, with subNo 35.
        Me.img064.Location = New System.Drawing.Point(0, 0)
        Me.img064.magnification = -1.0R
        Me.img064.Name = "img064"
        Me.img064.origin = New System.Drawing.Point(0, 0)
        Me.img064.Size = New System.Drawing.Size(32, 32)
        Me.img064.subNo = 0
        Me.img064.TabIndex = 8
        Me.img064.throughDisp = False
        Me.img064.unitNo = -1
        'img070
        Me.img070.BackColor = System.Drawing.Color.Black
        ' The loop moves img070 to (30, 281), row 7 column 0, with subNo 36.
        Me.img070.Location = New System.Drawing.Point(0, 0)
        Me.img070.magnification = -1.0R
        Me.img070.Name = "img070"
        Me.img070.origin = New System.Drawing.Point(0, 0)
        Me.img070.Size = New System.Drawing.Size(32, 32)
        Me.img070.subNo = 0
        Me.img070.TabIndex = 8
        Me.img070.throughDisp = False
        Me.img070.unitNo = -1
        'img071
        Me.img071.BackColor = System.Drawing.Color.Black
        ' The loop moves img071 to (65, 281), row 7 column 1, with subNo 37.
        Me.img071.Location = New System.Drawing.Point(0, 0)
        Me.img071.magnification = -1.0R
        Me.img071.Name = "img071"
        Me.img071.origin = New System.Drawing.Point(0, 0)
        Me.img071.Size = New System.Drawing.Size(32, 32)
        Me.img071.subNo = 0
        Me.img071.TabIndex = 8
        Me.img071.throughDisp = False
        Me.img071.unitNo = -1
        'img072
        Me.img072.BackColor = System.Drawing.Color.Black
        ' The loop moves img072 to (100, 281), row 7 column 2, with subNo 38.
        Me.img072.Location = New System.Drawing.Point(0, 0)
        Me.img072.magnification = -1.0R
        Me.img072.Name = "img072"
        Me.img072.origin = New System.Drawing.Point(0, 0)
        Me.img072.Size = New System.Drawing.Size(32, 32)
        Me.img072.subNo = 0
        Me.img072.TabIndex = 8
        Me.img072.throughDisp = False
        Me.img072.unitNo = -1
        'img073
        Me.img073.BackColor = System.Drawing.Color.Black
        ' The loop moves img073 to (135, 281), row 7 column 3, with subNo 39.
        Me.img073.Location = New System.Drawing.Point(0, 0)
        Me.img073.magnification = -1.0R
        Me.img073.Name = "img073"
        Me.img073.origin = New System.Drawing.Point(0, 0)
        Me.img073.Size = New System.Drawing.Size(32, 32)
        Me.img073.subNo = 0
        Me.img073.TabIndex = 8
        Me.img073.throughDisp = False
        Me.img073.unitNo = -1
        'img074
        Me.img074.BackColor = System.Drawing.Color.Black
        ' The loop moves img074 to (170, 281), row 7 column 4, with subNo 40.
        Me.img074.Location = New System.Drawing.Point(0, 0)
        Me.img074.magnification = -1.0R
        Me.img074.Name = "img074"
        Me.img074.origin = New System.Drawing.Point(0, 0)
        Me.img074.Size = New System.Drawing.Size(32, 32)
        Me.img074.subNo = 0
        Me.img074.TabIndex = 8
        Me.img074.throughDisp = False
        Me.img074.unitNo = -1
        'img080
        Me.img080.BackColor = System.Drawing.Color.Black
        ' The loop moves img080 to (30, 319), row 8 column 0, with subNo 41.
        Me.img080.Location = New System.Drawing.Point(0, 0)
        Me.img080.magnification = -1.0R
        Me.img080.Name = "img080"
        Me.img080.origin = New System.Drawing.Point(0, 0)
        Me.img080.Size = New System.Drawing.Size(32, 32)
        Me.img080.subNo = 0
        Me.img080.TabIndex = 8
        Me.img080.throughDisp = False
        Me.img080.unitNo = -1
        'img081
        Me.img081.BackColor = System.Drawing.Color.Black
        ' The loop moves img081 to (65, 319), row 8 column 1, with subNo 42.
        Me.img081.Location = New System.Drawing.Point(0, 0)
        Me.img081.magnification = -1.0R
        Me.img081.Name = "img081"
        Me.img081.origin = New System.Drawing.Point(0, 0)
        Me.img081.Size = New System.Drawing.Size(32, 32)
        Me.img081.subNo = 0
        Me.img081.TabIndex = 8
        Me.img081.throughDisp = False
        Me.img081.unitNo = -1
        'img082
        Me.img082.BackColor = System.Drawing.Color.Black
        ' The loop moves img082 to (100, 319), row 8 column 2, with subNo 43.
        Me.img082.Location = New System.Drawing.Point(0, 0)
        Me.img082.magnification = -1.0R
        Me.img082.Name = "img082"
        Me.img082.origin = New System.Drawing.Point(0, 0)
        Me.img082.Size = New System.Drawing.Size(32, 32)
        Me.img082.subNo = 0
        Me.img082.TabIndex = 8
        Me.img082.throughDisp = False
        Me.img082.unitNo = -1
        'img083
        Me.img083.BackColor = System.Drawing.Color.Black
        ' The loop moves img083 to (135, 319), row 8 column 3, with subNo 44.
        Me.img083.Location = New System.Drawing.Point(0, 0)
        Me.img083.magnification = -1.0R
        Me.img083.Name = "img083"
        Me.img083.origin = New System.Drawing.Point(0, 0)
        Me.img083.Size = New System.Drawing.Size(32, 32)
        Me.img083.subNo = 0
        Me.img083.TabIndex = 8
        Me.img083.throughDisp = False
        Me.img083.unitNo = -1
        'img084
        Me.img084.BackColor = System.Drawing.Color.Black
        ' The loop moves img084 to (170, 319), row 8 column 4, with subNo 45.
        Me.img084.Location = New System.Drawing.Point(0, 0)
        Me.img084.magnification = -1.0R
        Me.img084.Name = "img084"
        Me.img084.origin = New System.Drawing.Point(0, 0)
        Me.img084.Size = New System.Drawing.Size(32, 32)
        Me.img084.subNo = 0
        Me.img084.TabIndex = 8
        Me.img084.throughDisp = False
        Me.img084.unitNo = -1
        'img090
        Me.img090.BackColor = System.Drawing.Color.Black
        ' The loop moves img090 to (30, 357), row 9 column 0, with subNo 46.
        Me.img090.Location = New System.Drawing.Point(0, 0)
        Me.img090.magnification = -1.0R
        Me.img090.Name = "img090"
        Me.img090.origin = New System.Drawing.Point(0, 0)
        Me.img090.Size = New System.Drawing.Size(32, 32)
        Me.img090.subNo = 0
        Me.img090.TabIndex = 8
        Me.img090.throughDisp = False
        Me.img090.unitNo = -1
        'img091
        Me.img091.BackColor = System.Drawing.Color.Black
        ' The loop moves img091 to (65, 357), row 9 column 1, with subNo 47.
        Me.img091.Location = New System.Drawing.Point(0, 0)
        Me.img091.magnification = -1.0R
        Me.img091.Name = "img091"
        Me.img091.origin = New System.Drawing.Point(0, 0)
        Me.img091.Size = New System.Drawing.Size(32, 32)
        Me.img091.subNo = 0
        Me.img091.TabIndex = 8
        Me.img091.throughDisp = False
        Me.img091.unitNo = -1
        'img092
        Me.img092.BackColor = System.Drawing.Color.Black
        ' The loop moves img092 to (100, 357), row 9 column 2, with subNo 48.
        Me.img092.Location = New System.Drawing.Point(0, 0)
        Me.img092.magnification = -1.0R
        Me.img092.Name = "img092"
        Me.img092.origin = New System.Drawing.Point(0, 0)
        Me.img092.Size = New System.Drawing.Size(32, 32)
        Me.img092.subNo = 0
        Me.img092.TabIndex = 8
        Me.img092.throughDisp = False
        Me.img092.unitNo = -1
        'img093
        Me.img093.BackColor = System.Drawing.Color.Black
        ' The loop moves img093 to (135, 357), row 9 column 3, with subNo 49.
        Me.img093.Location = New System.Drawing.Point(0, 0)
        Me.img093.magnification = -1.0R
        Me.img093.Name = "img093"
        Me.img093.origin = New System.Drawing.Point(0, 0)
        Me.img093.Size = New System.Drawing.Size(32, 32)
        Me.img093.subNo = 0
        Me.img093.TabIndex = 8
        Me.img093.throughDisp = False
        Me.img093.unitNo = -1
        'img094
        Me.img094.BackColor = System.Drawing.Color.Black
        ' The loop moves img094 to (170, 357), row 9 column 4, with subNo 50.
        Me.img094.Location = New System.Drawing.Point(0, 0)
        Me.img094.magnification = -1.0R
        Me.img094.Name = "img094"
        Me.img094.origin = New System.Drawing.Point(0, 0)
        Me.img094.Size = New System.Drawing.Size(32, 32)
        Me.img094.subNo = 0
        Me.img094.TabIndex = 8
        Me.img094.throughDisp = False
        Me.img094.unitNo = -1
        'img100
        Me.img100.BackColor = System.Drawing.Color.Black
        ' The loop moves img100 to (30, 395), row 10 column 0, with subNo 51.
        Me.img100.Location = New System.Drawing.Point(0, 0)
        Me.img100.magnification = -1.0R
        Me.img100.Name = "img100"
        Me.img100.origin = New System.Drawing.Point(0, 0)
        Me.img100.Size = New System.Drawing.Size(32, 32)
        Me.img100.subNo = 0
        Me.img100.TabIndex = 8
        Me.img100.throughDisp = False
        Me.img100.unitNo = -1
        'img101
        Me.img101.BackColor = System.Drawing.Color.Black
        ' The loop moves img101 to (65, 395), row 10 column 1, with subNo 52.
        Me.img101.Location = New System.Drawing.Point(0, 0)
        Me.img101.magnification = -1.0R
        Me.img101.Name = "img101"
        Me.img101.origin = New System.Drawing.Point(0, 0)
        Me.img101.Size = New System.Drawing.Size(32, 32)
        Me.img101.subNo = 0
        Me.img101.TabIndex = 8
        Me.img101.throughDisp = False
        Me.img101.unitNo = -1
        'img102
        Me.img102.BackColor = System.Drawing.Color.Black
        ' The loop moves img102 to (100, 395), row 10 column 2, with subNo 53.
        Me.img102.Location = New System.Drawing.Point(0, 0)
        Me.img102.magnification = -1.0R
        Me.img102.Name = "img102"
        Me.img102.origin = New System.Drawing.Point(0, 0)
        Me.img102.Size = New System.Drawing.Size(32, 32)
        Me.img102.subNo = 0
        Me.img102.TabIndex = 8
        Me.img102.throughDisp = False
        Me.img102.unitNo = -1
        'img103
        Me.img103.BackColor = System.Drawing.Color.Black
        ' The loop moves img103 to (135, 395), row 10 column 3, with subNo 54.
        Me.img103.Location = New System.Drawing.Point(0, 0)
        Me.img103.magnification = -1.0R
        Me.img103.Name = "img103"
        Me.img103.origin = New System.Drawing.Point(0, 0)
        Me.img103.Size = New System.Drawing.Size(32, 32)
        Me.img103.subNo = 0
        Me.img103.TabIndex = 8
        Me.img103.throughDisp = False
        Me.img103.unitNo = -1
        'img104
        Me.img104.BackColor = System.Drawing.Color.Black
        ' The loop moves img104 to (170, 395), row 10 column 4, with subNo 55.
        Me.img104.Location = New System.Drawing.Point(0, 0)
        Me.img104.magnification = -1.0R
        Me.img104.Name = "img104"
        Me.img104.origin = New System.Drawing.Point(0, 0)
        Me.img104.Size = New System.Drawing.Size(32, 32)
        Me.img104.subNo = 0
        Me.img104.TabIndex = 8
        Me.img104.throughDisp = False
        Me.img104.unitNo = -1
        'img110
        Me.img110.BackColor = System.Drawing.Color.Black
        ' The loop moves img110 to (30, 433), row 11 column 0, with subNo 56.
        Me.img110.Location = New System.Drawing.Point(0, 0)
        Me.img110.magnification = -1.0R
        Me.img110.Name = "img110"
        Me.img110.origin = New System.Drawing.Point(0, 0)
        Me.img110.Size = New System.Drawing.Size(32, 32)
        Me.img110.subNo = 0
        Me.img110.TabIndex = 8
        Me.img110.throughDisp = False
        Me.img110.unitNo = -1
        'img111
        Me.img111.BackColor = System.Drawing.Color.Black
        ' The loop moves img111 to (65, 433), row 11 column 1, with subNo 57.
        Me.img111.Location = New System.Drawing.Point(0, 0)
        Me.img111.magnification = -1.0R
        Me.img111.Name = "img111"
        Me.img111.origin = New System.Drawing.Point(0, 0)
        Me.img111.Size = New System.Drawing.Size(32, 32)
        Me.img111.subNo = 0
        Me.img111.TabIndex = 8
        Me.img111.throughDisp = False
        Me.img111.unitNo = -1
        'img112
        Me.img112.BackColor = System.Drawing.Color.Black
        ' The loop moves img112 to (100, 433), row 11 column 2, with subNo 58.
        Me.img112.Location = New System.Drawing.Point(0, 0)
        Me.img112.magnification = -1.0R
        Me.img112.Name = "img112"
        Me.img112.origin = New System.Drawing.Point(0, 0)
        Me.img112.Size = New System.Drawing.Size(32, 32)
        Me.img112.subNo = 0
        Me.img112.TabIndex = 8
        Me.img112.throughDisp = False
        Me.img112.unitNo = -1
        'img113
        Me.img113.BackColor = System.Drawing.Color.Black
        ' The loop moves img113 to (135, 433), row 11 column 3, with subNo 59.
        Me.img113.Location = New System.Drawing.Point(0, 0)
        Me.img113.magnification = -1.0R
        Me.img113.Name = "img113"
        Me.img113.origin = New System.Drawing.Point(0, 0)
        Me.img113.Size = New System.Drawing.Size(32, 32)
        Me.img113.subNo = 0
        Me.img113.TabIndex = 8
        Me.img113.throughDisp = False
        Me.img113.unitNo = -1
        'img114
        Me.img114.BackColor = System.Drawing.Color.Black
        Me.img114.Location = New System.Drawing.Point(0, 0)
        Me.img114.magnification = -1.0R
        Me.img114.Name = "img114"
        Me.img114.origin = New System.Drawing.Point(0, 0)
        Me.img114.Size = New System.Drawing.Size(32, 32)
        Me.img114.subNo = 0
        Me.img114.TabIndex = 8
        Me.img114.throughDisp = False
        Me.img114.unitNo = -1
        'img120
        Me.img120.BackColor = System.Drawing.Color.Black
        ' img120 is the first window of the second block. Row 12 starts again at the top, at (240,
        ' 15), with subNo 61.
        Me.img120.Location = New System.Drawing.Point(0, 0)
        Me.img120.magnification = -1.0R
        Me.img120.Name = "img120"
        Me.img120.origin = New System.Drawing.Point(0, 0)
        Me.img120.Size = New System.Drawing.Size(32, 32)
        Me.img120.subNo = 0
        Me.img120.TabIndex = 8
        Me.img120.throughDisp = False
        Me.img120.unitNo = -1
        'img121
        Me.img121.BackColor = System.Drawing.Color.Black
        ' The loop moves img121 to (275, 15), row 12 column 1 of the second block, with subNo 62.
        Me.img121.Location = New System.Drawing.Point(0, 0)
        Me.img121.magnification = -1.0R
        Me.img121.Name = "img121"
        Me.img121.origin = New System.Drawing.Point(0, 0)
        Me.img121.Size = New System.Drawing.Size(32, 32)
        Me.img121.subNo = 0
        Me.img121.TabIndex = 8
        Me.img121.throughDisp = False
        Me.img121.unitNo = -1
        'img122
        Me.img122.BackColor = System.Drawing.Color.Black
        ' The loop moves img122 to (310, 15), row 12 column 2, with subNo 63.
        Me.img122.Location = New System.Drawing.Point(0, 0)
        Me.img122.magnification = -1.0R
        Me.img122.Name = "img122"
        Me.img122.origin = New System.Drawing.Point(0, 0)
        Me.img122.Size = New System.Drawing.Size(32, 32)
        Me.img122.subNo = 0
        Me.img122.TabIndex = 8
        Me.img122.throughDisp = False
        Me.img122.unitNo = -1
        'img123
        Me.img123.BackColor = System.Drawing.Color.Black
        ' The loop moves img123 to (345, 15), row 12 column 3, with subNo 64.
        Me.img123.Location = New System.Drawing.Point(0, 0)
        Me.img123.magnification = -1.0R
        Me.img123.Name = "img123"
        Me.img123.origin = New System.Drawing.Point(0, 0)
        Me.img123.Size = New System.Drawing.Size(32, 32)
        Me.img123.subNo = 0
        Me.img123.TabIndex = 8
        Me.img123.throughDisp = False
        Me.img123.unitNo = -1
        'img124
        Me.img124.BackColor = System.Drawing.Color.Black
        ' The loop moves img124 to (380, 15), row 12 column 4, with subNo 65.
        Me.img124.Location = New System.Drawing.Point(0, 0)
        Me.img124.magnification = -1.0R
        Me.img124.Name = "img124"
        Me.img124.origin = New System.Drawing.Point(0, 0)
        Me.img124.Size = New System.Drawing.Size(32, 32)
        Me.img124.subNo = 0
        Me.img124.TabIndex = 8
        Me.img124.throughDisp = False
        Me.img124.unitNo = -1
        'img130
        Me.img130.BackColor = System.Drawing.Color.Black
        ' The loop moves img130 to (240, 53), row 13 column 0, with subNo 66.
        Me.img130.Location = New System.Drawing.Point(0, 0)
        Me.img130.magnification = -1.0R
        Me.img130.Name = "img130"
        Me.img130.origin = New System.Drawing.Point(0, 0)
        Me.img130.Size = New System.Drawing.Size(32, 32)
        Me.img130.subNo = 0
        Me.img130.TabIndex = 8
        Me.img130.throughDisp = False
        Me.img130.unitNo = -1
        'img131
        Me.img131.BackColor = System.Drawing.Color.Black
        ' The loop moves img131 to (275, 53), row 13 column 1, with subNo 67.
        Me.img131.Location = New System.Drawing.Point(0, 0)
        Me.img131.magnification = -1.0R
        Me.img131.Name = "img131"
        Me.img131.origin = New System.Drawing.Point(0, 0)
        Me.img131.Size = New System.Drawing.Size(32, 32)
        Me.img131.subNo = 0
        Me.img131.TabIndex = 8
        Me.img131.throughDisp = False
        Me.img131.unitNo = -1
        'img132
        Me.img132.BackColor = System.Drawing.Color.Black
        ' The loop moves img132 to (310, 53), row 13 column 2, with subNo 68.
        Me.img132.Location = New System.Drawing.Point(0, 0)
        Me.img132.magnification = -1.0R
        Me.img132.Name = "img132"
        Me.img132.origin = New System.Drawing.Point(0, 0)
        Me.img132.Size = New System.Drawing.Size(32, 32)
        Me.img132.subNo = 0
        Me.img132.TabIndex = 8
        Me.img132.throughDisp = False
        Me.img132.unitNo = -1
        'img133
        Me.img133.BackColor = System.Drawing.Color.Black
        ' The loop moves img133 to (345, 53), row 13 column 3, with subNo 69.
        Me.img133.Location = New System.Drawing.Point(0, 0)
        Me.img133.magnification = -1.0R
        Me.img133.Name = "img133"
        Me.img133.origin = New System.Drawing.Point(0, 0)
        Me.img133.Size = New System.Drawing.Size(32, 32)
        Me.img133.subNo = 0
        Me.img133.TabIndex = 8
        Me.img133.throughDisp = False
        Me.img133.unitNo = -1
        'img134
        Me.img134.BackColor = System.Drawing.Color.Black
        ' The loop moves img134 to (380, 53), row 13 column 4, with subNo 70.
        Me.img134.Location = New System.Drawing.Point(0, 0)
        Me.img134.magnification = -1.0R
        Me.img134.Name = "img134"
        Me.img134.origin = New System.Drawing.Point(0, 0)
        Me.img134.Size = New System.Drawing.Size(32, 32)
        Me.img134.subNo = 0
        Me.img134.TabIndex = 8
        Me.img134.throughDisp = False
        Me.img134.unitNo = -1
        'img140
        Me.img140.BackColor = System.Drawing.Color.Black
        ' The loop moves img140 to (240, 91), row 14 column 0, with subNo 71.
        Me.img140.Location = New System.Drawing.Point(0, 0)
        Me.img140.magnification = -1.0R
        Me.img140.Name = "img140"
        Me.img140.origin = New System.Drawing.Point(0, 0)
        Me.img140.Size = New System.Drawing.Size(32, 32)
        Me.img140.subNo = 0
        Me.img140.TabIndex = 8
        Me.img140.throughDisp = False
        Me.img140.unitNo = -1
        'img141
        Me.img141.BackColor = System.Drawing.Color.Black
        ' The loop moves img141 to (275, 91), row 14 column 1, with subNo 72.
        Me.img141.Location = New System.Drawing.Point(0, 0)
        Me.img141.magnification = -1.0R
        Me.img141.Name = "img141"
        Me.img141.origin = New System.Drawing.Point(0, 0)
        Me.img141.Size = New System.Drawing.Size(32, 32)
        Me.img141.subNo = 0
        Me.img141.TabIndex = 8
        Me.img141.throughDisp = False
        Me.img141.unitNo = -1
        'img142
        Me.img142.BackColor = System.Drawing.Color.Black
        ' The loop moves img142 to (310, 91), row 14 column 2, with subNo 73.
        Me.img142.Location = New System.Drawing.Point(0, 0)
        Me.img142.magnification = -1.0R
        Me.img142.Name = "img142"
        Me.img142.origin = New System.Drawing.Point(0, 0)
        Me.img142.Size = New System.Drawing.Size(32, 32)
        Me.img142.subNo = 0
        Me.img142.TabIndex = 8
        Me.img142.throughDisp = False
        Me.img142.unitNo = -1
        'img143
        Me.img143.BackColor = System.Drawing.Color.Black
        ' The loop moves img143 to (345, 91), row 14 column 3, with subNo 74.
        Me.img143.Location = New System.Drawing.Point(0, 0)
        Me.img143.magnification = -1.0R
        Me.img143.Name = "img143"
        Me.img143.origin = New System.Drawing.Point(0, 0)
        Me.img143.Size = New System.Drawing.Size(32, 32)
        Me.img143.subNo = 0
        Me.img143.TabIndex = 8
        Me.img143.throughDisp = False
        Me.img143.unitNo = -1
        'img144
        Me.img144.BackColor = System.Drawing.Color.Black
        ' The loop moves img144 to (380, 91), row 14 column 4, with subNo 75.
        Me.img144.Location = New System.Drawing.Point(0, 0)
        Me.img144.magnification = -1.0R
        Me.img144.Name = "img144"
        Me.img144.origin = New System.Drawing.Point(0, 0)
        Me.img144.Size = New System.Drawing.Size(32, 32)
        Me.img144.subNo = 0
        Me.img144.TabIndex = 8
        Me.img144.throughDisp = False
        Me.img144.unitNo = -1
        'img150
        Me.img150.BackColor = System.Drawing.Color.Black
        ' The loop moves img150 to (240, 129), row 15 column 0, with subNo 76.
        Me.img150.Location = New System.Drawing.Point(0, 0)
        Me.img150.magnification = -1.0R
        Me.img150.Name = "img150"
        Me.img150.origin = New System.Drawing.Point(0, 0)
        Me.img150.Size = New System.Drawing.Size(32, 32)
        Me.img150.subNo = 0
        Me.img150.TabIndex = 8
        Me.img150.throughDisp = False
        Me.img150.unitNo = -1
        'img151
        Me.img151.BackColor = System.Drawing.Color.Black
        ' The loop moves img151 to (275, 129), row 15 column 1, with subNo 77.
        Me.img151.Location = New System.Drawing.Point(0, 0)
        Me.img151.magnification = -1.0R
        Me.img151.Name = "img151"
        Me.img151.origin = New System.Drawing.Point(0, 0)
        Me.img151.Size = New System.Drawing.Size(32, 32)
        Me.img151.subNo = 0
        Me.img151.TabIndex = 8
        Me.img151.throughDisp = False
        Me.img151.unitNo = -1
        'img152
        Me.img152.BackColor = System.Drawing.Color.Black
        ' The loop moves img152 to (310, 129), row 15 column 2, with subNo 78.
        Me.img152.Location = New System.Drawing.Point(0, 0)
        Me.img152.magnification = -1.0R
        Me.img152.Name = "img152"
        Me.img152.origin = New System.Drawing.Point(0, 0)
        Me.img152.Size = New System.Drawing.Size(32, 32)
        Me.img152.subNo = 0
        Me.img152.TabIndex = 8
        Me.img152.throughDisp = False
        Me.img152.unitNo = -1
        'img153
        Me.img153.BackColor = System.Drawing.Color.Black
        ' The loop moves img153 to (345, 129), row 15 column 3, with subNo 79.
        Me.img153.Location = New System.Drawing.Point(0, 0)
        Me.img153.magnification = -1.0R
        Me.img153.Name = "img153"
        Me.img153.origin = New System.Drawing.Point(0, 0)
        Me.img153.Size = New System.Drawing.Size(32, 32)
        Me.img153.subNo = 0
        Me.img153.TabIndex = 8
        Me.img153.throughDisp = False
        Me.img153.unitNo = -1
        'img154
        Me.img154.BackColor = System.Drawing.Color.Black
        ' The loop moves img154 to (380, 129), row 15 column 4, with subNo 80.
        Me.img154.Location = New System.Drawing.Point(0, 0)
        Me.img154.magnification = -1.0R
        Me.img154.Name = "img154"
        Me.img154.origin = New System.Drawing.Point(0, 0)
        Me.img154.Size = New System.Drawing.Size(32, 32)
        Me.img154.subNo = 0
        Me.img154.TabIndex = 8
        Me.img154.throughDisp = False
        Me.img154.unitNo = -1
        'img160
        Me.img160.BackColor = System.Drawing.Color.Black
        ' The loop moves img160 to (240, 167), row 16 column 0, with subNo 81.
        Me.img160.Location = New System.Drawing.Point(0, 0)
        Me.img160.magnification = -1.0R
        Me.img160.Name = "img160"
        Me.img160.origin = New System.Drawing.Point(0, 0)
        Me.img160.Size = New System.Drawing.Size(32, 32)
        Me.img160.subNo = 0
        Me.img160.TabIndex = 8
        Me.img160.throughDisp = False
        Me.img160.unitNo = -1
        'img161
        Me.img161.BackColor = System.Drawing.Color.Black
        ' The loop moves img161 to (275, 167), row 16 column 1, with subNo 82.
        Me.img161.Location = New System.Drawing.Point(0, 0)
        Me.img161.magnification = -1.0R
        Me.img161.Name = "img161"
        Me.img161.origin = New System.Drawing.Point(0, 0)
        Me.img161.Size = New System.Drawing.Size(32, 32)
        Me.img161.subNo = 0
        Me.img161.TabIndex = 8
        Me.img161.throughDisp = False
        Me.img161.unitNo = -1
        'img162
        Me.img162.BackColor = System.Drawing.Color.Black
        ' The loop moves img162 to (310, 167), row 16 column 2, with subNo 83.
        Me.img162.Location = New System.Drawing.Point(0, 0)
        Me.img162.magnification = -1.0R
        Me.img162.Name = "img162"
        Me.img162.origin = New System.Drawing.Point(0, 0)
        Me.img162.Size = New System.Drawing.Size(32, 32)
        Me.img162.subNo = 0
        Me.img162.TabIndex = 8
        Me.img162.throughDisp = False
        Me.img162.unitNo = -1
        'img163
        Me.img163.BackColor = System.Drawing.Color.Black
        ' The loop moves img163 to (345, 167), row 16 column 3, with subNo 84.
        Me.img163.Location = New System.Drawing.Point(0, 0)
        Me.img163.magnification = -1.0R
        Me.img163.Name = "img163"
        Me.img163.origin = New System.Drawing.Point(0, 0)
        Me.img163.Size = New System.Drawing.Size(32, 32)
        Me.img163.subNo = 0
        Me.img163.TabIndex = 8
        Me.img163.throughDisp = False
        Me.img163.unitNo = -1
        'img164
        Me.img164.BackColor = System.Drawing.Color.Black
        ' The loop moves img164 to (380, 167), row 16 column 4, with subNo 85.
        Me.img164.Location = New System.Drawing.Point(0, 0)
        Me.img164.magnification = -1.0R
        Me.img164.Name = "img164"
        Me.img164.origin = New System.Drawing.Point(0, 0)
        Me.img164.Size = New System.Drawing.Size(32, 32)
        Me.img164.subNo = 0
        Me.img164.TabIndex = 8
        Me.img164.throughDisp = False
        Me.img164.unitNo = -1
        'img170
        Me.img170.BackColor = System.Drawing.Color.Black
        ' The loop moves img170 to (240, 205), row 17 column 0, with subNo 86.
        Me.img170.Location = New System.Drawing.Point(0, 0)
        Me.img170.magnification = -1.0R
        Me.img170.Name = "img170"
        Me.img170.origin = New System.Drawing.Point(0, 0)
        Me.img170.Size = New System.Drawing.Size(32, 32)
        Me.img170.subNo = 0
        Me.img170.TabIndex = 8
        Me.img170.throughDisp = False
        Me.img170.unitNo = -1
        'img171
        Me.img171.BackColor = System.Drawing.Color.Black
        ' The loop moves img171 to (275, 205), row 17 column 1, with subNo 87.
        Me.img171.Location = New System.Drawing.Point(0, 0)
        Me.img171.magnification = -1.0R
        Me.img171.Name = "img171"
        Me.img171.origin = New System.Drawing.Point(0, 0)
        Me.img171.Size = New System.Drawing.Size(32, 32)
        Me.img171.subNo = 0
        Me.img171.TabIndex = 8
        Me.img171.throughDisp = False
        Me.img171.unitNo = -1
        'img172
        Me.img172.BackColor = System.Drawing.Color.Black
        ' The loop moves img172 to (310, 205), row 17 column 2, with subNo 88.
        Me.img172.Location = New System.Drawing.Point(0, 0)
        Me.img172.magnification = -1.0R
        Me.img172.Name = "img172"
        Me.img172.origin = New System.Drawing.Point(0, 0)
        Me.img172.Size = New System.Drawing.Size(32, 32)
        Me.img172.subNo = 0
        Me.img172.TabIndex = 8
        Me.img172.throughDisp = False
        Me.img172.unitNo = -1
        'img173
        Me.img173.BackColor = System.Drawing.Color.Black
        ' The loop moves img173 to (345, 205), row 17 column 3, with subNo 89.
        Me.img173.Location = New System.Drawing.Point(0, 0)
        Me.img173.magnification = -1.0R
        Me.img173.Name = "img173"
        Me.img173.origin = New System.Drawing.Point(0, 0)
        Me.img173.Size = New System.Drawing.Size(32, 32)
        Me.img173.subNo = 0
        Me.img173.TabIndex = 8
        Me.img173.throughDisp = False
        Me.img173.unitNo = -1
        'img174
        Me.img174.BackColor = System.Drawing.Color.Black
        ' The loop moves img174 to (380, 205), row 17 column 4, with subNo 90.
        Me.img174.Location = New System.Drawing.Point(0, 0)
        Me.img174.magnification = -1.0R
        Me.img174.Name = "img174"
        Me.img174.origin = New System.Drawing.Point(0, 0)
        Me.img174.Size = New System.Drawing.Size(32, 32)
        Me.img174.subNo = 0
        Me.img174.TabIndex = 8
        Me.img174.throughDisp = False
        Me.img174.unitNo = -1
        'img180
        Me.img180.BackColor = System.Drawing.Color.Black
        ' The loop moves img180 to (240, 243), row 18 column 0, with subNo 91.
        Me.img180.Location = New System.Drawing.Point(0, 0)
        Me.img180.magnification = -1.0R
        Me.img180.Name = "img180"
        Me.img180.origin = New System.Drawing.Point(0, 0)
        Me.img180.Size = New System.Drawing.Size(32, 32)
        Me.img180.subNo = 0
        Me.img180.TabIndex = 8
        Me.img180.throughDisp = False
        Me.img180.unitNo = -1
        'img181
        Me.img181.BackColor = System.Drawing.Color.Black
        ' The loop moves img181 to (275, 243), row 18 column 1, with subNo 92.
        Me.img181.Location = New System.Drawing.Point(0, 0)
        Me.img181.magnification = -1.0R
        Me.img181.Name = "img181"
        Me.img181.origin = New System.Drawing.Point(0, 0)
        Me.img181.Size = New System.Drawing.Size(32, 32)
        Me.img181.subNo = 0
        Me.img181.TabIndex = 8
        Me.img181.throughDisp = False
        Me.img181.unitNo = -1
        'img182
        Me.img182.BackColor = System.Drawing.Color.Black
        ' The loop moves img182 to (310, 243), row 18 column 2, with subNo 93.
        Me.img182.Location = New System.Drawing.Point(0, 0)
        Me.img182.magnification = -1.0R
        Me.img182.Name = "img182"
        Me.img182.origin = New System.Drawing.Point(0, 0)
        Me.img182.Size = New System.Drawing.Size(32, 32)
        Me.img182.subNo = 0
        Me.img182.TabIndex = 8
        Me.img182.throughDisp = False
        Me.img182.unitNo = -1
        'img183
        Me.img183.BackColor = System.Drawing.Color.Black
        ' The loop moves img183 to (345, 243), row 18 column 3, with subNo 94.
        Me.img183.Location = New System.Drawing.Point(0, 0)
        Me.img183.magnification = -1.0R
        Me.img183.Name = "img183"
        Me.img183.origin = New System.Drawing.Point(0, 0)
        Me.img183.Size = New System.Drawing.Size(32, 32)
        Me.img183.subNo = 0
        Me.img183.TabIndex = 8
        Me.img183.throughDisp = False
        Me.img183.unitNo = -1
        'img184
        Me.img184.BackColor = System.Drawing.Color.Black
        ' The loop moves img184 to (380, 243), row 18 column 4, with subNo 95.
        Me.img184.Location = New System.Drawing.Point(0, 0)
        Me.img184.magnification = -1.0R
        Me.img184.Name = "img184"
        Me.img184.origin = New System.Drawing.Point(0, 0)
        Me.img184.Size = New System.Drawing.Size(32, 32)
        Me.img184.subNo = 0
        Me.img184.TabIndex = 8
        Me.img184.throughDisp = False
        Me.img184.unitNo = -1
        'img190
        Me.img190.BackColor = System.Drawing.Color.Black
        ' The loop moves img190 to (240, 281), row 19 column 0, with subNo 96.
        Me.img190.Location = New System.Drawing.Point(0, 0)
        Me.img190.magnification = -1.0R
        Me.img190.Name = "img190"
        Me.img190.origin = New System.Drawing.Point(0, 0)
        Me.img190.Size = New System.Drawing.Size(32, 32)
        Me.img190.subNo = 0
        Me.img190.TabIndex = 8
        Me.img190.throughDisp = False
        Me.img190.unitNo = -1
        'img191
        Me.img191.BackColor = System.Drawing.Color.Black
        ' The loop moves img191 to (275, 281), row 19 column 1, with subNo 97.
        Me.img191.Location = New System.Drawing.Point(0, 0)
        Me.img191.magnification = -1.0R
        Me.img191.Name = "img191"
        Me.img191.origin = New System.Drawing.Point(0, 0)
        Me.img191.Size = New System.Drawing.Size(32, 32)
        Me.img191.subNo = 0
        Me.img191.TabIndex = 8
        Me.img191.throughDisp = False
        Me.img191.unitNo = -1
        'img192
        Me.img192.BackColor = System.Drawing.Color.Black
        ' The loop moves img192 to (310, 281), row 19 column 2, with subNo 98.
        Me.img192.Location = New System.Drawing.Point(0, 0)
        Me.img192.magnification = -1.0R
        Me.img192.Name = "img192"
        Me.img192.origin = New System.Drawing.Point(0, 0)
        Me.img192.Size = New System.Drawing.Size(32, 32)
        Me.img192.subNo = 0
        Me.img192.TabIndex = 8
        Me.img192.throughDisp = False
        Me.img192.unitNo = -1
        'img193
        Me.img193.BackColor = System.Drawing.Color.Black
        ' The loop moves img193 to (345, 281), row 19 column 3, with subNo 99.
        Me.img193.Location = New System.Drawing.Point(0, 0)
        Me.img193.magnification = -1.0R
        Me.img193.Name = "img193"
        Me.img193.origin = New System.Drawing.Point(0, 0)
        Me.img193.Size = New System.Drawing.Size(32, 32)
        Me.img193.subNo = 0
        Me.img193.TabIndex = 8
        Me.img193.throughDisp = False
        Me.img193.unitNo = -1
        'img194
        Me.img194.BackColor = System.Drawing.Color.Black
        ' The loop moves img194 to (380, 281), row 19 column 4, with subNo 100.
        Me.img194.Location = New System.Drawing.Point(0, 0)
        Me.img194.magnification = -1.0R
        Me.img194.Name = "img194"
        Me.img194.origin = New System.Drawing.Point(0, 0)
        Me.img194.Size = New System.Drawing.Size(32, 32)
        Me.img194.subNo = 0
        Me.img194.TabIndex = 8
        Me.img194.throughDisp = False
        Me.img194.unitNo = -1
        'img200
        Me.img200.BackColor = System.Drawing.Color.Black
        ' The loop moves img200 to (240, 319), row 20 column 0, with subNo 101.
        Me.img200.Location = New System.Drawing.Point(0, 0)
        Me.img200.magnification = -1.0R
        Me.img200.Name = "img200"
        Me.img200.origin = New System.Drawing.Point(0, 0)
        Me.img200.Size = New System.Drawing.Size(32, 32)
        Me.img200.subNo = 0
        Me.img200.TabIndex = 8
        Me.img200.throughDisp = False
        Me.img200.unitNo = -1
        'img201
        Me.img201.BackColor = System.Drawing.Color.Black
        ' The loop moves img201 to (275, 319), row 20 column 1, with subNo 102.
        Me.img201.Location = New System.Drawing.Point(0, 0)
        Me.img201.magnification = -1.0R
        Me.img201.Name = "img201"
        Me.img201.origin = New System.Drawing.Point(0, 0)
        Me.img201.Size = New System.Drawing.Size(32, 32)
        Me.img201.subNo = 0
        Me.img201.TabIndex = 8
        Me.img201.throughDisp = False
        Me.img201.unitNo = -1
        'img202
        Me.img202.BackColor = System.Drawing.Color.Black
        ' The loop moves img202 to (310, 319), row 20 column 2, with subNo 103.
        Me.img202.Location = New System.Drawing.Point(0, 0)
        Me.img202.magnification = -1.0R
        Me.img202.Name = "img202"
        Me.img202.origin = New System.Drawing.Point(0, 0)
        Me.img202.Size = New System.Drawing.Size(32, 32)
        Me.img202.subNo = 0
        Me.img202.TabIndex = 8
        Me.img202.throughDisp = False
        Me.img202.unitNo = -1
        'img203
        Me.img203.BackColor = System.Drawing.Color.Black
        ' The loop moves img203 to (345, 319), row 20 column 3, with subNo 104.
        Me.img203.Location = New System.Drawing.Point(0, 0)
        Me.img203.magnification = -1.0R
        Me.img203.Name = "img203"
        Me.img203.origin = New System.Drawing.Point(0, 0)
        Me.img203.Size = New System.Drawing.Size(32, 32)
        Me.img203.subNo = 0
        Me.img203.TabIndex = 8
        Me.img203.throughDisp = False
        Me.img203.unitNo = -1
        'img204
        Me.img204.BackColor = System.Drawing.Color.Black
        ' The loop moves img204 to (380, 319), row 20 column 4, with subNo 105.
        Me.img204.Location = New System.Drawing.Point(0, 0)
        Me.img204.magnification = -1.0R
        Me.img204.Name = "img204"
        Me.img204.origin = New System.Drawing.Point(0, 0)
        Me.img204.Size = New System.Drawing.Size(32, 32)
        Me.img204.subNo = 0
        Me.img204.TabIndex = 8
        Me.img204.throughDisp = False
        Me.img204.unitNo = -1
        'img210
        Me.img210.BackColor = System.Drawing.Color.Black
        ' The loop moves img210 to (240, 357), row 21 column 0, with subNo 106.
        Me.img210.Location = New System.Drawing.Point(0, 0)
        Me.img210.magnification = -1.0R
        Me.img210.Name = "img210"
        Me.img210.origin = New System.Drawing.Point(0, 0)
        Me.img210.Size = New System.Drawing.Size(32, 32)
        Me.img210.subNo = 0
        Me.img210.TabIndex = 8
        Me.img210.throughDisp = False
        Me.img210.unitNo = -1
        'img211
        Me.img211.BackColor = System.Drawing.Color.Black
        ' The loop moves img211 to (275, 357), row 21 column 1, with subNo 107.
        Me.img211.Location = New System.Drawing.Point(0, 0)
        Me.img211.magnification = -1.0R
        Me.img211.Name = "img211"
        Me.img211.origin = New System.Drawing.Point(0, 0)
        Me.img211.Size = New System.Drawing.Size(32, 32)
        Me.img211.subNo = 0
        Me.img211.TabIndex = 8
        Me.img211.throughDisp = False
        Me.img211.unitNo = -1
        'img212
        Me.img212.BackColor = System.Drawing.Color.Black
        ' The loop moves img212 to (310, 357), row 21 column 2, with subNo 108.
        Me.img212.Location = New System.Drawing.Point(0, 0)
        Me.img212.magnification = -1.0R
        Me.img212.Name = "img212"
        Me.img212.origin = New System.Drawing.Point(0, 0)
        Me.img212.Size = New System.Drawing.Size(32, 32)
        Me.img212.subNo = 0
        Me.img212.TabIndex = 8
        Me.img212.throughDisp = False
        Me.img212.unitNo = -1
        'img213
        Me.img213.BackColor = System.Drawing.Color.Black
        ' The loop moves img213 to (345, 357), row 21 column 3, with subNo 109.
        Me.img213.Location = New System.Drawing.Point(0, 0)
        Me.img213.magnification = -1.0R
        Me.img213.Name = "img213"
        Me.img213.origin = New System.Drawing.Point(0, 0)
        Me.img213.Size = New System.Drawing.Size(32, 32)
        Me.img213.subNo = 0
        Me.img213.TabIndex = 8
        Me.img213.throughDisp = False
        Me.img213.unitNo = -1
        'img214
        Me.img214.BackColor = System.Drawing.Color.Black
        ' The loop moves img214 to (380, 357), row 21 column 4, with subNo 110.
        Me.img214.Location = New System.Drawing.Point(0, 0)
        Me.img214.magnification = -1.0R
        Me.img214.Name = "img214"
        Me.img214.origin = New System.Drawing.Point(0, 0)
        Me.img214.Size = New System.Drawing.Size(32, 32)
        Me.img214.subNo = 0
        Me.img214.TabIndex = 8
        Me.img214.throughDisp = False
        Me.img214.unitNo = -1
        'img220
        Me.img220.BackColor = System.Drawing.Color.Black
        ' The loop moves img220 to (240, 395), row 22 column 0, with subNo 111.
        Me.img220.Location = New System.Drawing.Point(0, 0)
        Me.img220.magnification = -1.0R
        Me.img220.Name = "img220"
        Me.img220.origin = New System.Drawing.Point(0, 0)
        Me.img220.Size = New System.Drawing.Size(32, 32)
        Me.img220.subNo = 0
        Me.img220.TabIndex = 8
        Me.img220.throughDisp = False
        Me.img220.unitNo = -1
        'img221
        Me.img221.BackColor = System.Drawing.Color.Black
        ' The loop moves img221 to (275, 395), row 22 column 1, with subNo 112.
        Me.img221.Location = New System.Drawing.Point(0, 0)
        Me.img221.magnification = -1.0R
        Me.img221.Name = "img221"
        Me.img221.origin = New System.Drawing.Point(0, 0)
        Me.img221.Size = New System.Drawing.Size(32, 32)
        Me.img221.subNo = 0
        Me.img221.TabIndex = 8
        Me.img221.throughDisp = False
        Me.img221.unitNo = -1
        'img222
        Me.img222.BackColor = System.Drawing.Color.Black
        ' The loop moves img222 to (310, 395), row 22 column 2, with subNo 113.
        Me.img222.Location = New System.Drawing.Point(0, 0)
        Me.img222.magnification = -1.0R
        Me.img222.Name = "img222"
        Me.img222.origin = New System.Drawing.Point(0, 0)
        Me.img222.Size = New System.Drawing.Size(32, 32)
        Me.img222.subNo = 0
        Me.img222.TabIndex = 8
        Me.img222.throughDisp = False
        Me.img222.unitNo = -1
        'img223
        Me.img223.BackColor = System.Drawing.Color.Black
        ' The loop moves img223 to (345, 395), row 22 column 3, with subNo 114.
        Me.img223.Location = New System.Drawing.Point(0, 0)
        Me.img223.magnification = -1.0R
        Me.img223.Name = "img223"
        Me.img223.origin = New System.Drawing.Point(0, 0)
        Me.img223.Size = New System.Drawing.Size(32, 32)
        Me.img223.subNo = 0
        Me.img223.TabIndex = 8
        Me.img223.throughDisp = False
        Me.img223.unitNo = -1
        'img224
        Me.img224.BackColor = System.Drawing.Color.Black
        ' The loop moves img224 to (380, 395), row 22 column 4, with subNo 115.
        Me.img224.Location = New System.Drawing.Point(0, 0)
        Me.img224.magnification = -1.0R
        Me.img224.Name = "img224"
        Me.img224.origin = New System.Drawing.Point(0, 0)
        Me.img224.Size = New System.Drawing.Size(32, 32)
        Me.img224.subNo = 0
        Me.img224.TabIndex = 8
        Me.img224.throughDisp = False
        Me.img224.unitNo = -1
        'img230
        Me.img230.BackColor = System.Drawing.Color.Black
        ' The loop moves img230 to (240, 433), row 23 column 0, with subNo 116.
        Me.img230.Location = New System.Drawing.Point(0, 0)
        Me.img230.magnification = -1.0R
        Me.img230.Name = "img230"
        Me.img230.origin = New System.Drawing.Point(0, 0)
        Me.img230.Size = New System.Drawing.Size(32, 32)
        Me.img230.subNo = 0
        Me.img230.TabIndex = 8
        Me.img230.throughDisp = False
        Me.img230.unitNo = -1
        'img231
        Me.img231.BackColor = System.Drawing.Color.Black
        ' The loop moves img231 to (275, 433), row 23 column 1, with subNo 117.
        Me.img231.Location = New System.Drawing.Point(0, 0)
        Me.img231.magnification = -1.0R
        Me.img231.Name = "img231"
        Me.img231.origin = New System.Drawing.Point(0, 0)
        Me.img231.Size = New System.Drawing.Size(32, 32)
        Me.img231.subNo = 0
        Me.img231.TabIndex = 8
        Me.img231.throughDisp = False
        Me.img231.unitNo = -1
        'img232
        Me.img232.BackColor = System.Drawing.Color.Black
        ' The loop moves img232 to (310, 433), row 23 column 2, with subNo 118.
        Me.img232.Location = New System.Drawing.Point(0, 0)
        Me.img232.magnification = -1.0R
        Me.img232.Name = "img232"
        Me.img232.origin = New System.Drawing.Point(0, 0)
        Me.img232.Size = New System.Drawing.Size(32, 32)
        Me.img232.subNo = 0
        Me.img232.TabIndex = 8
        Me.img232.throughDisp = False
        Me.img232.unitNo = -1
        'img233
        Me.img233.BackColor = System.Drawing.Color.Black
        ' The loop moves img233 to (345, 433), row 23 column 3, with subNo 119.
        Me.img233.Location = New System.Drawing.Point(0, 0)
        Me.img233.magnification = -1.0R
        Me.img233.Name = "img233"
        Me.img233.origin = New System.Drawing.Point(0, 0)
        Me.img233.Size = New System.Drawing.Size(32, 32)
        Me.img233.subNo = 0
        Me.img233.TabIndex = 8
        Me.img233.throughDisp = False
        Me.img233.unitNo = -1
        'img234
        Me.img234.BackColor = System.Drawing.Color.Black
        ' The loop moves img234 to (380, 433), the bottom right corner of the second block, with
        ' subNo 120.
        Me.img234.Location = New System.Drawing.Point(0, 0)
        Me.img234.magnification = -1.0R
        Me.img234.Name = "img234"
        Me.img234.origin = New System.Drawing.Point(0, 0)
        Me.img234.Size = New System.Drawing.Size(32, 32)
        Me.img234.subNo = 0
        Me.img234.TabIndex = 8
        Me.img234.throughDisp = False
        Me.img234.unitNo = -1
        'img240
        Me.img240.BackColor = System.Drawing.Color.Black
        ' img240 is the first window of the third block, at (450, 15) with subNo 121.
        Me.img240.Location = New System.Drawing.Point(0, 0)
        Me.img240.magnification = -1.0R
        Me.img240.Name = "img240"
        Me.img240.origin = New System.Drawing.Point(0, 0)
        Me.img240.Size = New System.Drawing.Size(32, 32)
        Me.img240.subNo = 0
        Me.img240.TabIndex = 8
        Me.img240.throughDisp = False
        Me.img240.unitNo = -1
        'img241
        Me.img241.BackColor = System.Drawing.Color.Black
        ' The loop moves img241 to (485, 15), row 24 column 1 of the third block, with subNo 122.
        Me.img241.Location = New System.Drawing.Point(0, 0)
        Me.img241.magnification = -1.0R
        Me.img241.Name = "img241"
        Me.img241.origin = New System.Drawing.Point(0, 0)
        Me.img241.Size = New System.Drawing.Size(32, 32)
        Me.img241.subNo = 0
        Me.img241.TabIndex = 8
        Me.img241.throughDisp = False
        Me.img241.unitNo = -1
        'img242
        Me.img242.BackColor = System.Drawing.Color.Black
        ' The loop moves img242 to (520, 15), row 24 column 2, with subNo 123.
        Me.img242.Location = New System.Drawing.Point(0, 0)
        Me.img242.magnification = -1.0R
        Me.img242.Name = "img242"
        Me.img242.origin = New System.Drawing.Point(0, 0)
        Me.img242.Size = New System.Drawing.Size(32, 32)
        Me.img242.subNo = 0
        Me.img242.TabIndex = 8
        Me.img242.throughDisp = False
        Me.img242.unitNo = -1
        'img243
        Me.img243.BackColor = System.Drawing.Color.Black
        ' The loop moves img243 to (555, 15), row 24 column 3, with subNo 124.
        Me.img243.Location = New System.Drawing.Point(0, 0)
        Me.img243.magnification = -1.0R
        Me.img243.Name = "img243"
        Me.img243.origin = New System.Drawing.Point(0, 0)
        Me.img243.Size = New System.Drawing.Size(32, 32)
        Me.img243.subNo = 0
        Me.img243.TabIndex = 8
        Me.img243.throughDisp = False
        Me.img243.unitNo = -1
        'img244
        Me.img244.BackColor = System.Drawing.Color.Black
        ' The loop moves img244 to (590, 15), row 24 column 4, with subNo 125.
        Me.img244.Location = New System.Drawing.Point(0, 0)
        Me.img244.magnification = -1.0R
        Me.img244.Name = "img244"
        Me.img244.origin = New System.Drawing.Point(0, 0)
        Me.img244.Size = New System.Drawing.Size(32, 32)
        Me.img244.subNo = 0
        Me.img244.TabIndex = 8
        Me.img244.throughDisp = False
        Me.img244.unitNo = -1
        'img250
        Me.img250.BackColor = System.Drawing.Color.Black
        ' The loop moves img250 to (450, 53), row 25 column 0, with subNo 126.
        Me.img250.Location = New System.Drawing.Point(0, 0)
        Me.img250.magnification = -1.0R
        Me.img250.Name = "img250"
        Me.img250.origin = New System.Drawing.Point(0, 0)
        Me.img250.Size = New System.Drawing.Size(32, 32)
        Me.img250.subNo = 0
        Me.img250.TabIndex = 8
        Me.img250.throughDisp = False
        Me.img250.unitNo = -1
        'img251
        Me.img251.BackColor = System.Drawing.Color.Black
        ' The loop moves img251 to (485, 53), row 25 column 1, with subNo 127.
        Me.img251.Location = New System.Drawing.Point(0, 0)
        Me.img251.magnification = -1.0R
        Me.img251.Name = "img251"
        Me.img251.origin = New System.Drawing.Point(0, 0)
        Me.img251.Size = New System.Drawing.Size(32, 32)
        Me.img251.subNo = 0
        Me.img251.TabIndex = 8
        Me.img251.throughDisp = False
        Me.img251.unitNo = -1
        'img252
        Me.img252.BackColor = System.Drawing.Color.Black
        ' The loop moves img252 to (520, 53), row 25 column 2, with subNo 128.
        Me.img252.Location = New System.Drawing.Point(0, 0)
        Me.img252.magnification = -1.0R
        Me.img252.Name = "img252"
        Me.img252.origin = New System.Drawing.Point(0, 0)
        Me.img252.Size = New System.Drawing.Size(32, 32)
        Me.img252.subNo = 0
        Me.img252.TabIndex = 8
        Me.img252.throughDisp = False
        Me.img252.unitNo = -1
        'img253
        Me.img253.BackColor = System.Drawing.Color.Black
        ' The loop moves img253 to (555, 53), row 25 column 3, with subNo 129.
        Me.img253.Location = New System.Drawing.Point(0, 0)
        Me.img253.magnification = -1.0R
        Me.img253.Name = "img253"
        Me.img253.origin = New System.Drawing.Point(0, 0)
        Me.img253.Size = New System.Drawing.Size(32, 32)
        Me.img253.subNo = 0
        Me.img253.TabIndex = 8
        Me.img253.throughDisp = False
        Me.img253.unitNo = -1
        'img254
        Me.img254.BackColor = System.Drawing.Color.Black
        ' The loop moves img254 to (590, 53), row 25 column 4, with subNo 130.
        Me.img254.Location = New System.Drawing.Point(0, 0)
        Me.img254.magnification = -1.0R
        Me.img254.Name = "img254"
        Me.img254.origin = New System.Drawing.Point(0, 0)
        Me.img254.Size = New System.Drawing.Size(32, 32)
        Me.img254.subNo = 0
        Me.img254.TabIndex = 8
        Me.img254.throughDisp = False
        Me.img254.unitNo = -1
        'img260
        Me.img260.BackColor = System.Drawing.Color.Black
        ' The loop moves img260 to (450, 91), row 26 column 0, with subNo 131.
        Me.img260.Location = New System.Drawing.Point(0, 0)
        Me.img260.magnification = -1.0R
        Me.img260.Name = "img260"
        Me.img260.origin = New System.Drawing.Point(0, 0)
        Me.img260.Size = New System.Drawing.Size(32, 32)
        Me.img260.subNo = 0
        Me.img260.TabIndex = 8
        Me.img260.throughDisp = False
        Me.img260.unitNo = -1
        'img261
        Me.img261.BackColor = System.Drawing.Color.Black
        ' The loop moves img261 to (485, 91), row 26 column 1, with subNo 132.
        Me.img261.Location = New System.Drawing.Point(0, 0)
        Me.img261.magnification = -1.0R
        Me.img261.Name = "img261"
        Me.img261.origin = New System.Drawing.Point(0, 0)
        Me.img261.Size = New System.Drawing.Size(32, 32)
        Me.img261.subNo = 0
        Me.img261.TabIndex = 8
        Me.img261.throughDisp = False
        Me.img261.unitNo = -1
        'img262
        Me.img262.BackColor = System.Drawing.Color.Black
        ' The loop moves img262 to (520, 91), row 26 column 2, with subNo 133.
        Me.img262.Location = New System.Drawing.Point(0, 0)
        Me.img262.magnification = -1.0R
        Me.img262.Name = "img262"
        Me.img262.origin = New System.Drawing.Point(0, 0)
        Me.img262.Size = New System.Drawing.Size(32, 32)
        Me.img262.subNo = 0
        Me.img262.TabIndex = 8
        Me.img262.throughDisp = False
        Me.img262.unitNo = -1
        'img263
        Me.img263.BackColor = System.Drawing.Color.Black
        ' The loop moves img263 to (555, 91), row 26 column 3, with subNo 134.
        Me.img263.Location = New System.Drawing.Point(0, 0)
        Me.img263.magnification = -1.0R
        Me.img263.Name = "img263"
        Me.img263.origin = New System.Drawing.Point(0, 0)
        Me.img263.Size = New System.Drawing.Size(32, 32)
        Me.img263.subNo = 0
        Me.img263.TabIndex = 8
        Me.img263.throughDisp = False
        Me.img263.unitNo = -1
        'img264
        Me.img264.BackColor = System.Drawing.Color.Black
        ' The loop moves img264 to (590, 91), row 26 column 4, with subNo 135.
        Me.img264.Location = New System.Drawing.Point(0, 0)
        Me.img264.magnification = -1.0R
        Me.img264.Name = "img264"
        Me.img264.origin = New System.Drawing.Point(0, 0)
        Me.img264.Size = New System.Drawing.Size(32, 32)
        Me.img264.subNo = 0
        Me.img264.TabIndex = 8
        Me.img264.throughDisp = False
        Me.img264.unitNo = -1
        'img270
        Me.img270.BackColor = System.Drawing.Color.Black
        ' The loop moves img270 to (450, 129), row 27 column 0, with subNo 136.
        Me.img270.Location = New System.Drawing.Point(0, 0)
        Me.img270.magnification = -1.0R
        Me.img270.Name = "img270"
        Me.img270.origin = New System.Drawing.Point(0, 0)
        Me.img270.Size = New System.Drawing.Size(32, 32)
        Me.img270.subNo = 0
        Me.img270.TabIndex = 8
        Me.img270.throughDisp = False
        Me.img270.unitNo = -1
        'img271
        Me.img271.BackColor = System.Drawing.Color.Black
        ' The loop moves img271 to (485, 129), row 27 column 1, with subNo 137.
        Me.img271.Location = New System.Drawing.Point(0, 0)
        Me.img271.magnification = -1.0R
        Me.img271.Name = "img271"
        Me.img271.origin = New System.Drawing.Point(0, 0)
        Me.img271.Size = New System.Drawing.Size(32, 32)
        Me.img271.subNo = 0
        Me.img271.TabIndex = 8
        Me.img271.throughDisp = False
        Me.img271.unitNo = -1
        'img272
        Me.img272.BackColor = System.Drawing.Color.Black
        ' The loop moves img272 to (520, 129), row 27 column 2, with subNo 138.
        Me.img272.Location = New System.Drawing.Point(0, 0)
        Me.img272.magnification = -1.0R
        Me.img272.Name = "img272"
        Me.img272.origin = New System.Drawing.Point(0, 0)
        Me.img272.Size = New System.Drawing.Size(32, 32)
        Me.img272.subNo = 0
        Me.img272.TabIndex = 8
        Me.img272.throughDisp = False
        Me.img272.unitNo = -1
        'img273
        Me.img273.BackColor = System.Drawing.Color.Black
        ' The loop moves img273 to (555, 129), row 27 column 3, with subNo 139.
        Me.img273.Location = New System.Drawing.Point(0, 0)
        Me.img273.magnification = -1.0R
        Me.img273.Name = "img273"
        Me.img273.origin = New System.Drawing.Point(0, 0)
        Me.img273.Size = New System.Drawing.Size(32, 32)
        Me.img273.subNo = 0
        Me.img273.TabIndex = 8
        Me.img273.throughDisp = False
        Me.img273.unitNo = -1
        'img274
        Me.img274.BackColor = System.Drawing.Color.Black
        ' The loop moves img274 to (590, 129), row 27 column 4, with subNo 140.
        Me.img274.Location = New System.Drawing.Point(0, 0)
        Me.img274.magnification = -1.0R
        Me.img274.Name = "img274"
        Me.img274.origin = New System.Drawing.Point(0, 0)
        Me.img274.Size = New System.Drawing.Size(32, 32)
        Me.img274.subNo = 0
        Me.img274.TabIndex = 8
        Me.img274.throughDisp = False
        Me.img274.unitNo = -1
        'img280
        Me.img280.BackColor = System.Drawing.Color.Black
        ' The loop moves img280 to (450, 167), row 28 column 0, with subNo 141.
        Me.img280.Location = New System.Drawing.Point(0, 0)
        Me.img280.magnification = -1.0R
        Me.img280.Name = "img280"
        Me.img280.origin = New System.Drawing.Point(0, 0)
        Me.img280.Size = New System.Drawing.Size(32, 32)
        Me.img280.subNo = 0
        Me.img280.TabIndex = 8
        Me.img280.throughDisp = False
        Me.img280.unitNo = -1
        'img281
        Me.img281.BackColor = System.Drawing.Color.Black
        ' The loop moves img281 to (485, 167), row 28 column 1, with subNo 142.
        Me.img281.Location = New System.Drawing.Point(0, 0)
        Me.img281.magnification = -1.0R
        Me.img281.Name = "img281"
        Me.img281.origin = New System.Drawing.Point(0, 0)
        Me.img281.Size = New System.Drawing.Size(32, 32)
        Me.img281.subNo = 0
        Me.img281.TabIndex = 8
        Me.img281.throughDisp = False
        Me.img281.unitNo = -1
        'img282
        Me.img282.BackColor = System.Drawing.Color.Black
        ' The loop moves img282 to (520, 167), row 28 column 2, with subNo 143.
        Me.img282.Location = New System.Drawing.Point(0, 0)
        Me.img282.magnification = -1.0R
        Me.img282.Name = "img282"
        Me.img282.origin = New System.Drawing.Point(0, 0)
        Me.img282.Size = New System.Drawing.Size(32, 32)
        Me.img282.subNo = 0
        Me.img282.TabIndex = 8
        Me.img282.throughDisp = False
        Me.img282.unitNo = -1
        'img283
        Me.img283.BackColor = System.Drawing.Color.Black
        ' The loop moves img283 to (555, 167), row 28 column 3, with subNo 144.
        Me.img283.Location = New System.Drawing.Point(0, 0)
        Me.img283.magnification = -1.0R
        Me.img283.Name = "img283"
        Me.img283.origin = New System.Drawing.Point(0, 0)
        Me.img283.Size = New System.Drawing.Size(32, 32)
        Me.img283.subNo = 0
        Me.img283.TabIndex = 8
        Me.img283.throughDisp = False
        Me.img283.unitNo = -1
        'img284
        Me.img284.BackColor = System.Drawing.Color.Black
        ' The loop moves img284 to (590, 167), row 28 column 4, with subNo 145.
        Me.img284.Location = New System.Drawing.Point(0, 0)
        Me.img284.magnification = -1.0R
        Me.img284.Name = "img284"
        Me.img284.origin = New System.Drawing.Point(0, 0)
        Me.img284.Size = New System.Drawing.Size(32, 32)
        Me.img284.subNo = 0
        Me.img284.TabIndex = 8
        Me.img284.throughDisp = False
        Me.img284.unitNo = -1
        'img290
        Me.img290.BackColor = System.Drawing.Color.Black
        ' The loop moves img290 to (450, 205), row 29 column 0, with subNo 146.
        Me.img290.Location = New System.Drawing.Point(0, 0)
        Me.img290.magnification = -1.0R
        Me.img290.Name = "img290"
        Me.img290.origin = New System.Drawing.Point(0, 0)
        Me.img290.Size = New System.Drawing.Size(32, 32)
        Me.img290.subNo = 0
        Me.img290.TabIndex = 8
        Me.img290.throughDisp = False
        Me.img290.unitNo = -1
        'img291
        Me.img291.BackColor = System.Drawing.Color.Black
        ' The loop moves img291 to (485, 205), row 29 column 1, with subNo 147.
        Me.img291.Location = New System.Drawing.Point(0, 0)
        Me.img291.magnification = -1.0R
        Me.img291.Name = "img291"
        Me.img291.origin = New System.Drawing.Point(0, 0)
        Me.img291.Size = New System.Drawing.Size(32, 32)
        Me.img291.subNo = 0
        Me.img291.TabIndex = 8
        Me.img291.throughDisp = False
        Me.img291.unitNo = -1
        'img292
        Me.img292.BackColor = System.Drawing.Color.Black
        ' The loop moves img292 to (520, 205), row 29 column 2, with subNo 148.
        Me.img292.Location = New System.Drawing.Point(0, 0)
        Me.img292.magnification = -1.0R
        Me.img292.Name = "img292"
        Me.img292.origin = New System.Drawing.Point(0, 0)
        Me.img292.Size = New System.Drawing.Size(32, 32)
        Me.img292.subNo = 0
        Me.img292.TabIndex = 8
        Me.img292.throughDisp = False
        Me.img292.unitNo = -1
        'img293
        Me.img293.BackColor = System.Drawing.Color.Black
        ' The loop moves img293 to (555, 205), row 29 column 3, with subNo 149.
        Me.img293.Location = New System.Drawing.Point(0, 0)
        Me.img293.magnification = -1.0R
        Me.img293.Name = "img293"
        Me.img293.origin = New System.Drawing.Point(0, 0)
        Me.img293.Size = New System.Drawing.Size(32, 32)
        Me.img293.subNo = 0
        Me.img293.TabIndex = 8
        Me.img293.throughDisp = False
        Me.img293.unitNo = -1
        'img294
        Me.img294.BackColor = System.Drawing.Color.Black
        ' The loop moves img294 to (590, 205), row 29 column 4, with subNo 150.
        Me.img294.Location = New System.Drawing.Point(0, 0)
        Me.img294.magnification = -1.0R
        Me.img294.Name = "img294"
        Me.img294.origin = New System.Drawing.Point(0, 0)
        Me.img294.Size = New System.Drawing.Size(32, 32)
        Me.img294.subNo = 0
        Me.img294.TabIndex = 8
        Me.img294.throughDisp = False
        Me.img294.unitNo = -1
        'img300
        Me.img300.BackColor = System.Drawing.Color.Black
        ' The loop moves img300 to (450, 243), row 30 column 0, with subNo 151.
        Me.img300.Location = New System.Drawing.Point(0, 0)
        Me.img300.magnification = -1.0R
        Me.img300.Name = "img300"
        Me.img300.origin = New System.Drawing.Point(0, 0)
        Me.img300.Size = New System.Drawing.Size(32, 32)
        Me.img300.subNo = 0
        Me.img300.TabIndex = 8
        Me.img300.throughDisp = False
        Me.img300.unitNo = -1
        'img301
        Me.img301.BackColor = System.Drawing.Color.Black
        ' The loop moves img301 to (485, 243), row 30 column 1, with subNo 152.
        Me.img301.Location = New System.Drawing.Point(0, 0)
        Me.img301.magnification = -1.0R
        Me.img301.Name = "img301"
        Me.img301.origin = New System.Drawing.Point(0, 0)
        Me.img301.Size = New System.Drawing.Size(32, 32)
        Me.img301.subNo = 0
        Me.img301.TabIndex = 8
        Me.img301.throughDisp = False
        Me.img301.unitNo = -1
        'img302
        Me.img302.BackColor = System.Drawing.Color.Black
        ' The loop moves img302 to (520, 243), row 30 column 2, with subNo 153.
        Me.img302.Location = New System.Drawing.Point(0, 0)
        Me.img302.magnification = -1.0R
        Me.img302.Name = "img302"
        Me.img302.origin = New System.Drawing.Point(0, 0)
        Me.img302.Size = New System.Drawing.Size(32, 32)
        Me.img302.subNo = 0
        Me.img302.TabIndex = 8
        Me.img302.throughDisp = False
        Me.img302.unitNo = -1
        'img303
        Me.img303.BackColor = System.Drawing.Color.Black
        ' The loop moves img303 to (555, 243), row 30 column 3, with subNo 154.
        Me.img303.Location = New System.Drawing.Point(0, 0)
        Me.img303.magnification = -1.0R
        Me.img303.Name = "img303"
        Me.img303.origin = New System.Drawing.Point(0, 0)
        Me.img303.Size = New System.Drawing.Size(32, 32)
        Me.img303.subNo = 0
        Me.img303.TabIndex = 8
        Me.img303.throughDisp = False
        Me.img303.unitNo = -1
        'img304
        Me.img304.BackColor = System.Drawing.Color.Black
        ' The loop moves img304 to (590, 243), row 30 column 4, with subNo 155.
        Me.img304.Location = New System.Drawing.Point(0, 0)
        Me.img304.magnification = -1.0R
        Me.img304.Name = "img304"
        Me.img304.origin = New System.Drawing.Point(0, 0)
        Me.img304.Size = New System.Drawing.Size(32, 32)
        Me.img304.subNo = 0
        Me.img304.TabIndex = 8
        Me.img304.throughDisp = False
        Me.img304.unitNo = -1
        'img310
        Me.img310.BackColor = System.Drawing.Color.Black
        ' The loop moves img310 to (450, 281), row 31 column 0, with subNo 156.
        Me.img310.Location = New System.Drawing.Point(0, 0)
        Me.img310.magnification = -1.0R
        Me.img310.Name = "img310"
        Me.img310.origin = New System.Drawing.Point(0, 0)
        Me.img310.Size = New System.Drawing.Size(32, 32)
        Me.img310.subNo = 0
        Me.img310.TabIndex = 8
        Me.img310.throughDisp = False
        Me.img310.unitNo = -1
        'img311
        Me.img311.BackColor = System.Drawing.Color.Black
        ' The loop moves img311 to (485, 281), row 31 column 1, with subNo 157.
        Me.img311.Location = New System.Drawing.Point(0, 0)
        Me.img311.magnification = -1.0R
        Me.img311.Name = "img311"
        Me.img311.origin = New System.Drawing.Point(0, 0)
        Me.img311.Size = New System.Drawing.Size(32, 32)
        Me.img311.subNo = 0
        Me.img311.TabIndex = 8
        Me.img311.throughDisp = False
        Me.img311.unitNo = -1
        'img312
        Me.img312.BackColor = System.Drawing.Color.Black
        ' The loop moves img312 to (520, 281), row 31 column 2, with subNo 158.
        Me.img312.Location = New System.Drawing.Point(0, 0)
        Me.img312.magnification = -1.0R
        Me.img312.Name = "img312"
        Me.img312.origin = New System.Drawing.Point(0, 0)
        Me.img312.Size = New System.Drawing.Size(32, 32)
        Me.img312.subNo = 0
        Me.img312.TabIndex = 8
        Me.img312.throughDisp = False
        Me.img312.unitNo = -1
        'img313
        Me.img313.BackColor = System.Drawing.Color.Black
        ' The loop moves img313 to (555, 281), row 31 column 3, with subNo 159.
        Me.img313.Location = New System.Drawing.Point(0, 0)
        Me.img313.magnification = -1.0R
        Me.img313.Name = "img313"
        Me.img313.origin = New System.Drawing.Point(0, 0)
        Me.img313.Size = New System.Drawing.Size(32, 32)
        Me.img313.subNo = 0
        Me.img313.TabIndex = 8
        Me.img313.throughDisp = False
        Me.img313.unitNo = -1
        'img314
        Me.img314.BackColor = System.Drawing.Color.Black
        ' The loop moves img314 to (590, 281), row 31 column 4, with subNo 160.
        Me.img314.Location = New System.Drawing.Point(0, 0)
        Me.img314.magnification = -1.0R
        Me.img314.Name = "img314"
        Me.img314.origin = New System.Drawing.Point(0, 0)
        Me.img314.Size = New System.Drawing.Size(32, 32)
        Me.img314.subNo = 0
        Me.img314.TabIndex = 8
        Me.img314.throughDisp = False
        Me.img314.unitNo = -1
        'img320
        Me.img320.BackColor = System.Drawing.Color.Black
        ' The loop moves img320 to (450, 319), row 32 column 0, with subNo 161.
        Me.img320.Location = New System.Drawing.Point(0, 0)
        Me.img320.magnification = -1.0R
        Me.img320.Name = "img320"
        Me.img320.origin = New System.Drawing.Point(0, 0)
        Me.img320.Size = New System.Drawing.Size(32, 32)
        Me.img320.subNo = 0
        Me.img320.TabIndex = 8
        Me.img320.throughDisp = False
        Me.img320.unitNo = -1
        'img321
        Me.img321.BackColor = System.Drawing.Color.Black
        ' The loop moves img321 to (485, 319), row 32 column 1, with subNo 162.
        Me.img321.Location = New System.Drawing.Point(0, 0)
        Me.img321.magnification = -1.0R
        Me.img321.Name = "img321"
        Me.img321.origin = New System.Drawing.Point(0, 0)
        Me.img321.Size = New System.Drawing.Size(32, 32)
        Me.img321.subNo = 0
        Me.img321.TabIndex = 8
        Me.img321.throughDisp = False
        Me.img321.unitNo = -1
        'img322
        Me.img322.BackColor = System.Drawing.Color.Black
        ' The loop moves img322 to (520, 319), row 32 column 2, with subNo 163.
        Me.img322.Location = New System.Drawing.Point(0, 0)
        Me.img322.magnification = -1.0R
        Me.img322.Name = "img322"
        Me.img322.origin = New System.Drawing.Point(0, 0)
        Me.img322.Size = New System.Drawing.Size(32, 32)
        Me.img322.subNo = 0
        Me.img322.TabIndex = 8
        Me.img322.throughDisp = False
        Me.img322.unitNo = -1
        'img323
        Me.img323.BackColor = System.Drawing.Color.Black
        ' The loop moves img323 to (555, 319), row 32 column 3, with subNo 164.
        Me.img323.Location = New System.Drawing.Point(0, 0)
        Me.img323.magnification = -1.0R
        Me.img323.Name = "img323"
        Me.img323.origin = New System.Drawing.Point(0, 0)
        Me.img323.Size = New System.Drawing.Size(32, 32)
        Me.img323.subNo = 0
        Me.img323.TabIndex = 8
        Me.img323.throughDisp = False
        Me.img323.unitNo = -1
        'img324
        Me.img324.BackColor = System.Drawing.Color.Black
        ' The loop moves img324 to (590, 319), row 32 column 4, with subNo 165.
        Me.img324.Location = New System.Drawing.Point(0, 0)
        Me.img324.magnification = -1.0R
        Me.img324.Name = "img324"
        Me.img324.origin = New System.Drawing.Point(0, 0)
        Me.img324.Size = New System.Drawing.Size(32, 32)
        Me.img324.subNo = 0
        Me.img324.TabIndex = 8
        Me.img324.throughDisp = False
        Me.img324.unitNo = -1
        'img330
        Me.img330.BackColor = System.Drawing.Color.Black
        ' The loop moves img330 to (450, 357), row 33 column 0, with subNo 166.
        Me.img330.Location = New System.Drawing.Point(0, 0)
        Me.img330.magnification = -1.0R
        Me.img330.Name = "img330"
        Me.img330.origin = New System.Drawing.Point(0, 0)
        Me.img330.Size = New System.Drawing.Size(32, 32)
        Me.img330.subNo = 0
        Me.img330.TabIndex = 8
        Me.img330.throughDisp = False
        Me.img330.unitNo = -1
        'img331
        Me.img331.BackColor = System.Drawing.Color.Black
        ' The loop moves img331 to (485, 357), row 33 column 1, with subNo 167.
        Me.img331.Location = New System.Drawing.Point(0, 0)
        Me.img331.magnification = -1.0R
        Me.img331.Name = "img331"
        Me.img331.origin = New System.Drawing.Point(0, 0)
        Me.img331.Size = New System.Drawing.Size(32, 32)
        Me.img331.subNo = 0
        Me.img331.TabIndex = 8
        Me.img331.throughDisp = False
        Me.img331.unitNo = -1
        'img332
        Me.img332.BackColor = System.Drawing.Color.Black
        ' The loop moves img332 to (520, 357), row 33 column 2, with subNo 168.
        Me.img332.Location = New System.Drawing.Point(0, 0)
        Me.img332.magnification = -1.0R
        Me.img332.Name = "img332"
        Me.img332.origin = New System.Drawing.Point(0, 0)
        Me.img332.Size = New System.Drawing.Size(32, 32)
        Me.img332.subNo = 0
        Me.img332.TabIndex = 8
        Me.img332.throughDisp = False
        Me.img332.unitNo = -1
        'img333
        Me.img333.BackColor = System.Drawing.Color.Black
        ' The loop moves img333 to (555, 357), row 33 column 3, with subNo 169.
        Me.img333.Location = New System.Drawing.Point(0, 0)
        Me.img333.magnification = -1.0R
        Me.img333.Name = "img333"
        Me.img333.origin = New System.Drawing.Point(0, 0)
        Me.img333.Size = New System.Drawing.Size(32, 32)
        Me.img333.subNo = 0
        Me.img333.TabIndex = 8
        Me.img333.throughDisp = False
        Me.img333.unitNo = -1
        'img334
        Me.img334.BackColor = System.Drawing.Color.Black
        ' The loop moves img334 to (590, 357), row 33 column 4, with subNo 170.
        Me.img334.Location = New System.Drawing.Point(0, 0)
        Me.img334.magnification = -1.0R
        Me.img334.Name = "img334"
        Me.img334.origin = New System.Drawing.Point(0, 0)
        Me.img334.Size = New System.Drawing.Size(32, 32)
        Me.img334.subNo = 0
        Me.img334.TabIndex = 8
        Me.img334.throughDisp = False
        Me.img334.unitNo = -1
        'img340
        Me.img340.BackColor = System.Drawing.Color.Black
        ' The loop moves img340 to (450, 395), row 34 column 0, with subNo 171.
        Me.img340.Location = New System.Drawing.Point(0, 0)
        Me.img340.magnification = -1.0R
        Me.img340.Name = "img340"
        Me.img340.origin = New System.Drawing.Point(0, 0)
        Me.img340.Size = New System.Drawing.Size(32, 32)
        Me.img340.subNo = 0
        Me.img340.TabIndex = 8
        Me.img340.throughDisp = False
        Me.img340.unitNo = -1
        'img341
        Me.img341.BackColor = System.Drawing.Color.Black
        ' The loop moves img341 to (485, 395), row 34 column 1, with subNo 172.
        Me.img341.Location = New System.Drawing.Point(0, 0)
        Me.img341.magnification = -1.0R
        Me.img341.Name = "img341"
        Me.img341.origin = New System.Drawing.Point(0, 0)
        Me.img341.Size = New System.Drawing.Size(32, 32)
        Me.img341.subNo = 0
        Me.img341.TabIndex = 8
        Me.img341.throughDisp = False
        Me.img341.unitNo = -1
        'img342
        Me.img342.BackColor = System.Drawing.Color.Black
        ' The loop moves img342 to (520, 395), row 34 column 2, with subNo 173.
        Me.img342.Location = New System.Drawing.Point(0, 0)
        Me.img342.magnification = -1.0R
        Me.img342.Name = "img342"
        Me.img342.origin = New System.Drawing.Point(0, 0)
        Me.img342.Size = New System.Drawing.Size(32, 32)
        Me.img342.subNo = 0
        Me.img342.TabIndex = 8
        Me.img342.throughDisp = False
        Me.img342.unitNo = -1
        'img343
        Me.img343.BackColor = System.Drawing.Color.Black
        ' The loop moves img343 to (555, 395), row 34 column 3, with subNo 174.
        Me.img343.Location = New System.Drawing.Point(0, 0)
        Me.img343.magnification = -1.0R
        Me.img343.Name = "img343"
        Me.img343.origin = New System.Drawing.Point(0, 0)
        Me.img343.Size = New System.Drawing.Size(32, 32)
        Me.img343.subNo = 0
        Me.img343.TabIndex = 8
        Me.img343.throughDisp = False
        Me.img343.unitNo = -1
        'img344
        Me.img344.BackColor = System.Drawing.Color.Black
        ' The loop moves img344 to (590, 395), row 34 column 4, with subNo 175.
        Me.img344.Location = New System.Drawing.Point(0, 0)
        Me.img344.magnification = -1.0R
        Me.img344.Name = "img344"
        Me.img344.origin = New System.Drawing.Point(0, 0)
        Me.img344.Size = New System.Drawing.Size(32, 32)
        Me.img344.subNo = 0
        Me.img344.TabIndex = 8
        Me.img344.throughDisp = False
        Me.img344.unitNo = -1
        'img350
        Me.img350.BackColor = System.Drawing.Color.Black
        ' The loop moves img350 to (450, 433), row 35 column 0, with subNo 176.
        Me.img350.Location = New System.Drawing.Point(0, 0)
        Me.img350.magnification = -1.0R
        Me.img350.Name = "img350"
        Me.img350.origin = New System.Drawing.Point(0, 0)
        Me.img350.Size = New System.Drawing.Size(32, 32)
        Me.img350.subNo = 0
        Me.img350.TabIndex = 8
        Me.img350.throughDisp = False
        Me.img350.unitNo = -1
        'img351
        Me.img351.BackColor = System.Drawing.Color.Black
        ' The loop moves img351 to (485, 433), row 35 column 1, with subNo 177.
        Me.img351.Location = New System.Drawing.Point(0, 0)
        Me.img351.magnification = -1.0R
        Me.img351.Name = "img351"
        Me.img351.origin = New System.Drawing.Point(0, 0)
        Me.img351.Size = New System.Drawing.Size(32, 32)
        Me.img351.subNo = 0
        Me.img351.TabIndex = 8
        Me.img351.throughDisp = False
        Me.img351.unitNo = -1
        'img352
        Me.img352.BackColor = System.Drawing.Color.Black
        ' The loop moves img352 to (520, 433), row 35 column 2, with subNo 178.
        Me.img352.Location = New System.Drawing.Point(0, 0)
        Me.img352.magnification = -1.0R
        Me.img352.Name = "img352"
        Me.img352.origin = New System.Drawing.Point(0, 0)
        Me.img352.Size = New System.Drawing.Size(32, 32)
        Me.img352.subNo = 0
        Me.img352.TabIndex = 8
        Me.img352.throughDisp = False
        Me.img352.unitNo = -1
        'img353
        Me.img353.BackColor = System.Drawing.Color.Black
        ' The loop moves img353 to (555, 433), row 35 column 3, with subNo 179.
        Me.img353.Location = New System.Drawing.Point(0, 0)
        Me.img353.magnification = -1.0R
        Me.img353.Name = "img353"
        Me.img353.origin = New System.Drawing.Point(0, 0)
        Me.img353.Size = New System.Drawing.Size(32, 32)
        Me.img353.subNo = 0
        Me.img353.TabIndex = 8
        Me.img353.throughDisp = False
        Me.img353.unitNo = -1
        'img354
        Me.img354.BackColor = System.Drawing.Color.Black
        ' img354 is the last window, with subNo 180 at (590, 433).
        Me.img354.Location = New System.Drawing.Point(0, 0)
        Me.img354.magnification = -1.0R
        Me.img354.Name = "img354"
        Me.img354.origin = New System.Drawing.Point(0, 0)
        Me.img354.Size = New System.Drawing.Size(32, 32)
        Me.img354.subNo = 0
        Me.img354.TabIndex = 8
        Me.img354.throughDisp = False
        Me.img354.unitNo = -1
        'pnlView
        Me.pnlView.Controls.Add(Me.img000)
        ' The Add order sets the order the loop below visits the windows and their z-order, but it
        ' does not change the result. Each window's position and subNo come from its own name, and
        ' the computed cells do not overlap.
        Me.pnlView.Controls.Add(Me.img001)
        Me.pnlView.Controls.Add(Me.img002)
        Me.pnlView.Controls.Add(Me.img003)
        Me.pnlView.Controls.Add(Me.img004)
        Me.pnlView.Controls.Add(Me.img010)
        Me.pnlView.Controls.Add(Me.img011)
        Me.pnlView.Controls.Add(Me.img012)
        Me.pnlView.Controls.Add(Me.img013)
        Me.pnlView.Controls.Add(Me.img014)
        Me.pnlView.Controls.Add(Me.img020)
        Me.pnlView.Controls.Add(Me.img021)
        Me.pnlView.Controls.Add(Me.img022)
        Me.pnlView.Controls.Add(Me.img023)
        Me.pnlView.Controls.Add(Me.img024)
        Me.pnlView.Controls.Add(Me.img030)
        Me.pnlView.Controls.Add(Me.img031)
        Me.pnlView.Controls.Add(Me.img032)
        Me.pnlView.Controls.Add(Me.img033)
        Me.pnlView.Controls.Add(Me.img034)
        Me.pnlView.Controls.Add(Me.img040)
        Me.pnlView.Controls.Add(Me.img041)
        Me.pnlView.Controls.Add(Me.img042)
        Me.pnlView.Controls.Add(Me.img043)
        Me.pnlView.Controls.Add(Me.img044)
        Me.pnlView.Controls.Add(Me.img050)
        Me.pnlView.Controls.Add(Me.img051)
        Me.pnlView.Controls.Add(Me.img052)
        Me.pnlView.Controls.Add(Me.img053)
        Me.pnlView.Controls.Add(Me.img054)
        Me.pnlView.Controls.Add(Me.img060)
        Me.pnlView.Controls.Add(Me.img061)
        Me.pnlView.Controls.Add(Me.img062)
        Me.pnlView.Controls.Add(Me.img063)
        Me.pnlView.Controls.Add(Me.img064)
        Me.pnlView.Controls.Add(Me.img070)
        Me.pnlView.Controls.Add(Me.img071)
        Me.pnlView.Controls.Add(Me.img072)
        Me.pnlView.Controls.Add(Me.img073)
        Me.pnlView.Controls.Add(Me.img074)
        Me.pnlView.Controls.Add(Me.img080)
        Me.pnlView.Controls.Add(Me.img081)
        Me.pnlView.Controls.Add(Me.img082)
        Me.pnlView.Controls.Add(Me.img083)
        Me.pnlView.Controls.Add(Me.img084)
        Me.pnlView.Controls.Add(Me.img090)
        Me.pnlView.Controls.Add(Me.img091)
        Me.pnlView.Controls.Add(Me.img092)
        Me.pnlView.Controls.Add(Me.img093)
        Me.pnlView.Controls.Add(Me.img094)
        Me.pnlView.Controls.Add(Me.img100)
        Me.pnlView.Controls.Add(Me.img101)
        Me.pnlView.Controls.Add(Me.img102)
        Me.pnlView.Controls.Add(Me.img103)
        Me.pnlView.Controls.Add(Me.img104)
        Me.pnlView.Controls.Add(Me.img110)
        Me.pnlView.Controls.Add(Me.img111)
        Me.pnlView.Controls.Add(Me.img112)
        Me.pnlView.Controls.Add(Me.img113)
        Me.pnlView.Controls.Add(Me.img114)
        Me.pnlView.Controls.Add(Me.img120)
        Me.pnlView.Controls.Add(Me.img121)
        Me.pnlView.Controls.Add(Me.img122)
        Me.pnlView.Controls.Add(Me.img123)
        Me.pnlView.Controls.Add(Me.img124)
        Me.pnlView.Controls.Add(Me.img130)
        Me.pnlView.Controls.Add(Me.img131)
        Me.pnlView.Controls.Add(Me.img132)
        Me.pnlView.Controls.Add(Me.img133)
        Me.pnlView.Controls.Add(Me.img134)
        Me.pnlView.Controls.Add(Me.img140)
        Me.pnlView.Controls.Add(Me.img141)
        Me.pnlView.Controls.Add(Me.img142)
        Me.pnlView.Controls.Add(Me.img143)
        Me.pnlView.Controls.Add(Me.img144)
        Me.pnlView.Controls.Add(Me.img150)
        Me.pnlView.Controls.Add(Me.img151)
        Me.pnlView.Controls.Add(Me.img152)
        Me.pnlView.Controls.Add(Me.img153)
        Me.pnlView.Controls.Add(Me.img154)
        Me.pnlView.Controls.Add(Me.img160)
        Me.pnlView.Controls.Add(Me.img161)
        Me.pnlView.Controls.Add(Me.img162)
        Me.pnlView.Controls.Add(Me.img163)
        Me.pnlView.Controls.Add(Me.img164)
        Me.pnlView.Controls.Add(Me.img170)
        Me.pnlView.Controls.Add(Me.img171)
        Me.pnlView.Controls.Add(Me.img172)
        Me.pnlView.Controls.Add(Me.img173)
        Me.pnlView.Controls.Add(Me.img174)
        Me.pnlView.Controls.Add(Me.img180)
        Me.pnlView.Controls.Add(Me.img181)
        Me.pnlView.Controls.Add(Me.img182)
        Me.pnlView.Controls.Add(Me.img183)
        Me.pnlView.Controls.Add(Me.img184)
        Me.pnlView.Controls.Add(Me.img190)
        Me.pnlView.Controls.Add(Me.img191)
        Me.pnlView.Controls.Add(Me.img192)
        Me.pnlView.Controls.Add(Me.img193)
        Me.pnlView.Controls.Add(Me.img194)
        Me.pnlView.Controls.Add(Me.img200)
        Me.pnlView.Controls.Add(Me.img201)
        Me.pnlView.Controls.Add(Me.img202)
        Me.pnlView.Controls.Add(Me.img203)
        Me.pnlView.Controls.Add(Me.img204)
        Me.pnlView.Controls.Add(Me.img210)
        Me.pnlView.Controls.Add(Me.img211)
        Me.pnlView.Controls.Add(Me.img212)
        Me.pnlView.Controls.Add(Me.img213)
        Me.pnlView.Controls.Add(Me.img214)
        Me.pnlView.Controls.Add(Me.img220)
        Me.pnlView.Controls.Add(Me.img221)
        Me.pnlView.Controls.Add(Me.img222)
        Me.pnlView.Controls.Add(Me.img223)
        Me.pnlView.Controls.Add(Me.img224)
        Me.pnlView.Controls.Add(Me.img230)
        Me.pnlView.Controls.Add(Me.img231)
        Me.pnlView.Controls.Add(Me.img232)
        Me.pnlView.Controls.Add(Me.img233)
        Me.pnlView.Controls.Add(Me.img234)
        Me.pnlView.Controls.Add(Me.img240)
        Me.pnlView.Controls.Add(Me.img241)
        Me.pnlView.Controls.Add(Me.img242)
        Me.pnlView.Controls.Add(Me.img243)
        Me.pnlView.Controls.Add(Me.img244)
        Me.pnlView.Controls.Add(Me.img250)
        Me.pnlView.Controls.Add(Me.img251)
        Me.pnlView.Controls.Add(Me.img252)
        Me.pnlView.Controls.Add(Me.img253)
        Me.pnlView.Controls.Add(Me.img254)
        Me.pnlView.Controls.Add(Me.img260)
        Me.pnlView.Controls.Add(Me.img261)
        Me.pnlView.Controls.Add(Me.img262)
        Me.pnlView.Controls.Add(Me.img263)
        Me.pnlView.Controls.Add(Me.img264)
        Me.pnlView.Controls.Add(Me.img270)
        Me.pnlView.Controls.Add(Me.img271)
        Me.pnlView.Controls.Add(Me.img272)
        Me.pnlView.Controls.Add(Me.img273)
        Me.pnlView.Controls.Add(Me.img274)
        Me.pnlView.Controls.Add(Me.img280)
        Me.pnlView.Controls.Add(Me.img281)
        Me.pnlView.Controls.Add(Me.img282)
        Me.pnlView.Controls.Add(Me.img283)
        Me.pnlView.Controls.Add(Me.img284)
        Me.pnlView.Controls.Add(Me.img290)
        Me.pnlView.Controls.Add(Me.img291)
        Me.pnlView.Controls.Add(Me.img292)
        Me.pnlView.Controls.Add(Me.img293)
        Me.pnlView.Controls.Add(Me.img294)
        Me.pnlView.Controls.Add(Me.img300)
        Me.pnlView.Controls.Add(Me.img301)
        Me.pnlView.Controls.Add(Me.img302)
        Me.pnlView.Controls.Add(Me.img303)
        Me.pnlView.Controls.Add(Me.img304)
        Me.pnlView.Controls.Add(Me.img310)
        Me.pnlView.Controls.Add(Me.img311)
        Me.pnlView.Controls.Add(Me.img312)
        Me.pnlView.Controls.Add(Me.img313)
        Me.pnlView.Controls.Add(Me.img314)
        Me.pnlView.Controls.Add(Me.img320)
        Me.pnlView.Controls.Add(Me.img321)
        Me.pnlView.Controls.Add(Me.img322)
        Me.pnlView.Controls.Add(Me.img323)
        Me.pnlView.Controls.Add(Me.img324)
        Me.pnlView.Controls.Add(Me.img330)
        Me.pnlView.Controls.Add(Me.img331)
        Me.pnlView.Controls.Add(Me.img332)
        Me.pnlView.Controls.Add(Me.img333)
        Me.pnlView.Controls.Add(Me.img334)
        Me.pnlView.Controls.Add(Me.img340)
        Me.pnlView.Controls.Add(Me.img341)
        Me.pnlView.Controls.Add(Me.img342)
        Me.pnlView.Controls.Add(Me.img343)
        Me.pnlView.Controls.Add(Me.img344)
        Me.pnlView.Controls.Add(Me.img350)
        Me.pnlView.Controls.Add(Me.img351)
        Me.pnlView.Controls.Add(Me.img352)
        Me.pnlView.Controls.Add(Me.img353)
        ' After this last Add, all 180 windows sit in pnlView before the loop starts. The loop
        ' finds windows only through the panel's Controls collection. A window built above but
        ' left out of these Add calls would keep Location (0, 0), subNo 0 and unitNo -1, and it
        ' would get no Click handler.
        Me.pnlView.Controls.Add(Me.img354)
        ' This loop derives each window's position, subNo and unitNo from its Name. That is why
        ' the blocks above can give every window the same starting values. The loop changes only
        ' properties and handlers, not the Controls collection itself, so enumerating
        ' pnlView.Controls while it runs is fine. Each time the loop runs, every matching control
        ' in the panel is placed again and gets one more Click handler.
        For Each ctl As Control In pnlView.Controls
            ' The "img" prefix is the only filter, and the loop visits every control in pnlView,
            ' not only the 180 created here. Each control in the panel needs a Name of at least
            ' three characters, or Substring(0, 3) throws. Any control whose name starts with
            ' "img" has to be an ImageWindowS, or the CType below throws InvalidCastException.
            If ctl.Name.Substring(0, 3) = "img" Then
                ' If the cast throws, the whole For Each stops at that control. Every window that
                ' comes after it in the collection then keeps its starting values and gets no
                ' Click handler.
                Dim imgS As ImageWindowS = CType(ctl, ImageWindowS)
                If imgS IsNot Nothing Then
                    ' Characters 3-4 of the name hold the row and character 5 holds the column, so
                    ' every name must be "img" plus two row digits plus one column digit. For
                    ' example, img123 gives row 12 and column 3. CType turns "05" into 5, so the
                    ' leading zero does no harm. A non-numeric character in those places makes
                    ' CType throw InvalidCastException, and a name shorter than six characters
                    ' makes Substring throw ArgumentOutOfRangeException.
                    Dim wkRow = CType(imgS.Name.Substring(3, 2), Integer)
                    ' Substring(5, 1) reads exactly one character, so any characters after the
                    ' sixth are ignored. A name such as img0001 would be read as row 00 and column
                    ' 0, the same cell and subNo as img000.
                    Dim wkcol = CType(imgS.Name.Substring(5, 1), Integer)
                    ' Each window takes the form's unitNo as it stands at this moment, and this
                    ' replaces the -1 set in the blocks above. This method does not pass a later
                    ' change of the form's unitNo on to the windows.
                    imgS.unitNo = unitNo
                    ' subNo numbers the windows 1 to 180 in row-major order, five per row, so the
                    ' five windows of one row have consecutive numbers. img000 gets 0 * 5 + 0 + 1
                    ' = 1, img123 gets 12 * 5 + 3 + 1 = 64, and img354 gets 35 * 5 + 4 + 1 = 180.
                    ' The numbers stay unique only while the column digit is 0 to 4. A column 5 in
                    ' row 0 would get 0 + 5 + 1 = 6, the same number as img010.
                    imgS.subNo = wkRow * 5 + wkcol + 1

                    ' The 36 rows are split into three blocks of twelve that sit side by side.
                    ' Rows 0-11 hold sub-numbers 1-60, rows 12-23 hold 61-120, and rows 24-35 hold
                    ' 121-180. The thresholds 12 and 24 go together with the offsets 456 (12 * 38)
                    ' and 912 (24 * 38) below, so changing the rows per block means changing all
                    ' four numbers together.
                    If wkRow < 12 Then
                        ' Each window takes a cell 35 pixels wide and 38 pixels high. With the 32
                        ' by 32 size set above, that leaves a 3 pixel gap between columns and a 6
                        ' pixel gap between rows. The first block starts 30 pixels from the left
                        ' and 15 from the top. For example, img114 sits at (35 * 4 + 30, 38 * 11 +
                        ' 15) = (170, 433), the bottom right corner of the first block.
                        imgS.Location = New Point(35 * wkcol + 30, 38 * wkRow + 15)
                    ElseIf wkRow < 24 Then
                        ' The second block moves 210 pixels right (six 35 pixel cells) and 456
                        ' pixels up, so row 12 lands on the same y as row 0. For example, img120
                        ' sits at (35 * 0 + 30 + 210, 38 * 12 + 15 - 456) = (240, 15). The first
                        ' block's last column ends at x 170 + 32 = 202, which leaves 38 pixels
                        ' between the blocks.
                        imgS.Location = New Point(35 * wkcol + 30 + 210, 38 * wkRow + 15 - 456)
                    Else
                        ' The third block moves another 210 pixels right and 912 pixels up, so row
                        ' 24 starts again at y 15. For example, img354 sits at (35 * 4 + 30 + 420,
                        ' 38 * 35 + 15 - 912) = (590, 433). That puts the far corner of the whole
                        ' grid at (622, 465), so pnlView needs that much client area to show every
                        ' window without scrolling.
                        imgS.Location = New Point(35 * wkcol + 30 + 420, 38 * wkRow + 15 - 912)
                    End If
                    ' All 180 windows share imgView_Click. The clicked window arrives as the
                    ' sender, and only its subNo (1-180) and its Name set it apart from the
                    ' others, so both must stay unique.
                    AddHandler imgS.Click, AddressOf Me.imgView_Click
                End If
            End If
        Next

    End Sub

End Class
