Imports FZ_FormBase

Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' Builds the 180 ImageWindowS tiles named imgRRC, where RR is a row from 00 to 35 and C is a
    ''' column from 0 to 4. Each tile first gets placeholder settings. All tiles are then added to
    ''' pnlView, and a final pass works out each tile's subNo and position from its Name and hooks
    ''' up its Click handler. Run it only once per form. A second run leaves the earlier tiles in
    ''' pnlView, and the final pass, which walks every control in pnlView, would attach another
    ''' imgView_Click handler to each of them.
    ''' </summary>
    Private Sub SetImageWindow()
        ' Rows 00 to 11 form the left block of the grid and receive subNo 1 to 60.
        img000 = New ImageWindowS
        ' Each tile field gets its new instance here, before any property is set, because the
        ' setting blocks below dereference these fields and would throw NullReferenceException on
        ' one that is still Nothing. Row 00 becomes subNo 1 to 5.
        img001 = New ImageWindowS
        img002 = New ImageWindowS
        img003 = New ImageWindowS
        img004 = New ImageWindowS

        ' Row 01 is created next and receives subNo 6 to 10, the second row of the left block.
        img010 = New ImageWindowS
        img011 = New ImageWindowS
        img012 = New ImageWindowS
        img013 = New ImageWindowS
        img014 = New ImageWindowS

        ' Row 02 receives subNo 11 to 15.
        img020 = New ImageWindowS
        img021 = New ImageWindowS
        img022 = New ImageWindowS
        img023 = New ImageWindowS
        img024 = New ImageWindowS

        ' Row 03 receives subNo 16 to 20. Within each row the last digit of the tile's Name is its
        ' column, 0 to 4.
        img030 = New ImageWindowS
        img031 = New ImageWindowS
        img032 = New ImageWindowS
        img033 = New ImageWindowS
        img034 = New ImageWindowS

        ' Row 04 receives subNo 21 to 25.
        img040 = New ImageWindowS
        img041 = New ImageWindowS
        img042 = New ImageWindowS
        img043 = New ImageWindowS
        img044 = New ImageWindowS

        ' Row 05 receives subNo 26 to 30, halfway down the left block.
        img050 = New ImageWindowS
        img051 = New ImageWindowS
        img052 = New ImageWindowS
        img053 = New ImageWindowS
        img054 = New ImageWindowS

        ' Row 06 receives subNo 31 to 35.
        img060 = New ImageWindowS
        img061 = New ImageWindowS
        img062 = New ImageWindowS
        img063 = New ImageWindowS
        img064 = New ImageWindowS

        ' Row 07 receives subNo 36 to 40.
        img070 = New ImageWindowS
        img071 = New ImageWindowS
        img072 = New ImageWindowS
        img073 = New ImageWindowS
        img074 = New ImageWindowS

        ' Row 08 receives subNo 41 to 45.
        img080 = New ImageWindowS
        img081 = New ImageWindowS
        img082 = New ImageWindowS
        img083 = New ImageWindowS
        img084 = New ImageWindowS

        ' Row 09 receives subNo 46 to 50.
        img090 = New ImageWindowS
        img091 = New ImageWindowS
        img092 = New ImageWindowS
        img093 = New ImageWindowS
        img094 = New ImageWindowS

        ' Row 10 is the first row whose two-digit row field has no leading zero. Substring(3, 2)
        ' reads "10", and the row receives subNo 51 to 55.
        img100 = New ImageWindowS
        img101 = New ImageWindowS
        img102 = New ImageWindowS
        img103 = New ImageWindowS
        img104 = New ImageWindowS

        ' Row 11 closes the left block with subNo 56 to 60, on the lowest line of that block.
        img110 = New ImageWindowS
        img111 = New ImageWindowS
        img112 = New ImageWindowS
        img113 = New ImageWindowS
        img114 = New ImageWindowS

        ' Rows 12 to 23 form the middle block and continue the numbering with subNo 61 to 120.
        img120 = New ImageWindowS
        ' Row 12 opens the middle block with subNo 61 to 65. Its tiles, img120 included, sit back
        ' at the top of the panel.
        img121 = New ImageWindowS
        img122 = New ImageWindowS
        img123 = New ImageWindowS
        img124 = New ImageWindowS

        ' Row 13 receives subNo 66 to 70.
        img130 = New ImageWindowS
        img131 = New ImageWindowS
        img132 = New ImageWindowS
        img133 = New ImageWindowS
        img134 = New ImageWindowS

        ' Row 14 receives subNo 71 to 75.
        img140 = New ImageWindowS
        img141 = New ImageWindowS
        img142 = New ImageWindowS
        img143 = New ImageWindowS
        img144 = New ImageWindowS

        ' Row 15 receives subNo 76 to 80.
        img150 = New ImageWindowS
        img151 = New ImageWindowS
        img152 = New ImageWindowS
        img153 = New ImageWindowS
        img154 = New ImageWindowS

        ' Row 16 receives subNo 81 to 85.
        img160 = New ImageWindowS
        img161 = New ImageWindowS
        img162 = New ImageWindowS
        img163 = New ImageWindowS
        img164 = New ImageWindowS

        ' Row 17 receives subNo 86 to 90.
        img170 = New ImageWindowS
        img171 = New ImageWindowS
        img172 = New ImageWindowS
        img173 = New ImageWindowS
        img174 = New ImageWindowS

        ' Row 18 receives subNo 91 to 95.
        img180 = New ImageWindowS
        img181 = New ImageWindowS
        img182 = New ImageWindowS
        img183 = New ImageWindowS
        img184 = New ImageWindowS

        ' Row 19 receives subNo 96 to 100.
        img190 = New ImageWindowS
        img191 = New ImageWindowS
        img192 = New ImageWindowS
        img193 = New ImageWindowS
        img194 = New ImageWindowS

        ' Row 20 receives subNo 101 to 105, the first subNo values with three digits.
        img200 = New ImageWindowS
        img201 = New ImageWindowS
        img202 = New ImageWindowS
        img203 = New ImageWindowS
        img204 = New ImageWindowS

        ' Row 21 receives subNo 106 to 110.
        img210 = New ImageWindowS
        img211 = New ImageWindowS
        img212 = New ImageWindowS
        img213 = New ImageWindowS
        img214 = New ImageWindowS

        ' Row 22 receives subNo 111 to 115.
        img220 = New ImageWindowS
        img221 = New ImageWindowS
        img222 = New ImageWindowS
        img223 = New ImageWindowS
        img224 = New ImageWindowS

        ' Row 23 closes the middle block with subNo 116 to 120.
        img230 = New ImageWindowS
        img231 = New ImageWindowS
        img232 = New ImageWindowS
        img233 = New ImageWindowS
        img234 = New ImageWindowS

        ' Rows 24 to 35 form the right block and receive subNo 121 to 180.
        img240 = New ImageWindowS
        ' Row 24 opens the right block with subNo 121 to 125, and img240 above is its first tile.
        img241 = New ImageWindowS
        img242 = New ImageWindowS
        img243 = New ImageWindowS
        img244 = New ImageWindowS

        ' Row 25 receives subNo 126 to 130.
        img250 = New ImageWindowS
        img251 = New ImageWindowS
        img252 = New ImageWindowS
        img253 = New ImageWindowS
        img254 = New ImageWindowS

        ' Row 26 receives subNo 131 to 135.
        img260 = New ImageWindowS
        img261 = New ImageWindowS
        img262 = New ImageWindowS
        img263 = New ImageWindowS
        img264 = New ImageWindowS

        ' Row 27 receives subNo 136 to 140.
        img270 = New ImageWindowS
        img271 = New ImageWindowS
        img272 = New ImageWindowS
        img273 = New ImageWindowS
        img274 = New ImageWindowS

        ' Row 28 receives subNo 141 to 145.
        img280 = New ImageWindowS
        img281 = New ImageWindowS
        img282 = New ImageWindowS
        img283 = New ImageWindowS
        img284 = New ImageWindowS

        ' Row 29 receives subNo 146 to 150.
        img290 = New ImageWindowS
        img291 = New ImageWindowS
        img292 = New ImageWindowS
        img293 = New ImageWindowS
        img294 = New ImageWindowS

        ' Row 30 receives subNo 151 to 155.
        img300 = New ImageWindowS
        img301 = New ImageWindowS
        img302 = New ImageWindowS
        img303 = New ImageWindowS
        img304 = New ImageWindowS

        ' Row 31 receives subNo 156 to 160.
        img310 = New ImageWindowS
        img311 = New ImageWindowS
        img312 = New ImageWindowS
        img313 = New ImageWindowS
        img314 = New ImageWindowS

        ' Row 32 receives subNo 161 to 165.
        img320 = New ImageWindowS
        img321 = New ImageWindowS
        img322 = New ImageWindowS
        img323 = New ImageWindowS
        img324 = New ImageWindowS

        ' Row 33 receives subNo 166 to 170.
        img330 = New ImageWindowS
        img331 = New ImageWindowS
        img332 = New ImageWindowS
        img333 = New ImageWindowS
        img334 = New ImageWindowS

        ' Row 34 receives subNo 171 to 175.
        img340 = New ImageWindowS
        img341 = New ImageWindowS
        img342 = New ImageWindowS
        img343 = New ImageWindowS
        img344 = New ImageWindowS

        ' Row 35 is the last row and receives subNo 176 to 180. No row past 35 is created, so the
        ' right block also ends after 12 rows.
        img350 = New ImageWindowS
        img351 = New ImageWindowS
        img352 = New ImageWindowS
        img353 = New ImageWindowS
        img354 = New ImageWindowS


        'img000 
        img000.BackColor = System.Drawing.Color.Black
        ' This is a placeholder only. The final pass replaces the Location of every tile, so the
        ' (0, 0) set here and for each tile below never reaches the screen.
        img000.Location = New System.Drawing.Point(0, 0)
        ' The final pass rewrites only unitNo, subNo and Location, so the magnification, origin,
        ' Size, BackColor, TabIndex and throughDisp set in these blocks are the values the tiles
        ' keep. Every one of the 180 blocks sets the same values, this -1 included.
        img000.magnification = -1
        ' The final pass reads the row and column from this Name, not from the field name. It must
        ' stay "img" followed by a two-digit row and a one-digit column. Otherwise the tile gets
        ' the wrong subNo and position, or CInt throws. The same rule holds for every tile below.
        img000.Name = "img000"
        ' origin stays (0, 0) on every tile. It is a separate property from Location, and only
        ' Location is replaced later.
        img000.origin = New System.Drawing.Point(0, 0)
        ' Tiles are 32 by 32. With the 35-pixel column pitch and 38-pixel row pitch used later,
        ' this leaves a 3-pixel gap between columns and a 6-pixel gap between rows.
        img000.Size = New System.Drawing.Size(32, 32)
        ' This is a placeholder, replaced by row * 5 + column + 1 in the final pass.
        img000.subNo = 0
        ' Every tile gets TabIndex 8, so TabIndex alone sets no order among the tiles.
        img000.TabIndex = 8
        ' throughDisp is False for all 180 tiles, and nothing later in this method changes it.
        img000.throughDisp = False
        ' This is a placeholder, replaced by the form's unitNo in the final pass.
        img000.unitNo = -1

        'img001
        img001.BackColor = System.Drawing.Color.Black
        img001.Location = New System.Drawing.Point(0, 0)
        img001.magnification = -1
        ' Row 00, column 1 ends up with subNo 2 at (65, 15). Each column step adds 35 to x.
        img001.Name = "img001"
        img001.origin = New System.Drawing.Point(0, 0)
        img001.Size = New System.Drawing.Size(32, 32)
        img001.subNo = 0
        img001.TabIndex = 8
        img001.throughDisp = False
        img001.unitNo = -1

        'img002
        img002.BackColor = System.Drawing.Color.Black
        img002.Location = New System.Drawing.Point(0, 0)
        img002.magnification = -1
        ' Row 00, column 2 ends up with subNo 3 at (100, 15).
        img002.Name = "img002"
        img002.origin = New System.Drawing.Point(0, 0)
        img002.Size = New System.Drawing.Size(32, 32)
        img002.subNo = 0
        img002.TabIndex = 8
        img002.throughDisp = False
        img002.unitNo = -1

        'img003
        img003.BackColor = System.Drawing.Color.Black
        img003.Location = New System.Drawing.Point(0, 0)
        img003.magnification = -1
        ' Row 00, column 3 ends up with subNo 4 at (135, 15).
        img003.Name = "img003"
        img003.origin = New System.Drawing.Point(0, 0)
        img003.Size = New System.Drawing.Size(32, 32)
        img003.subNo = 0
        img003.TabIndex = 8
        img003.throughDisp = False
        img003.unitNo = -1

        'img004
        img004.BackColor = System.Drawing.Color.Black
        img004.Location = New System.Drawing.Point(0, 0)
        img004.magnification = -1
        ' Row 00, column 4 is the right edge of the top line of the left block. It ends up with
        ' subNo 5 at (170, 15) and reaches x = 202.
        img004.Name = "img004"
        img004.origin = New System.Drawing.Point(0, 0)
        img004.Size = New System.Drawing.Size(32, 32)
        img004.subNo = 0
        img004.TabIndex = 8
        img004.throughDisp = False
        img004.unitNo = -1

        'img010 
        img010.BackColor = System.Drawing.Color.Black
        img010.Location = New System.Drawing.Point(0, 0)
        img010.magnification = -1
        ' Row 01, column 0 ends up with subNo 6 at (30, 53).
        img010.Name = "img010"
        img010.origin = New System.Drawing.Point(0, 0)
        img010.Size = New System.Drawing.Size(32, 32)
        img010.subNo = 0
        img010.TabIndex = 8
        img010.throughDisp = False
        img010.unitNo = -1

        'img011
        img011.BackColor = System.Drawing.Color.Black
        img011.Location = New System.Drawing.Point(0, 0)
        img011.magnification = -1
        ' Row 01, column 1 ends up with subNo 7 at (65, 53).
        img011.Name = "img011"
        img011.origin = New System.Drawing.Point(0, 0)
        img011.Size = New System.Drawing.Size(32, 32)
        img011.subNo = 0
        img011.TabIndex = 8
        img011.throughDisp = False
        img011.unitNo = -1

        'img012
        img012.BackColor = System.Drawing.Color.Black
        img012.Location = New System.Drawing.Point(0, 0)
        img012.magnification = -1
        ' Row 01, column 2 ends up with subNo 8 at (100, 53).
        img012.Name = "img012"
        img012.origin = New System.Drawing.Point(0, 0)
        img012.Size = New System.Drawing.Size(32, 32)
        img012.subNo = 0
        img012.TabIndex = 8
        img012.throughDisp = False
        img012.unitNo = -1

        'img013
        img013.BackColor = System.Drawing.Color.Black
        img013.Location = New System.Drawing.Point(0, 0)
        img013.magnification = -1
        ' Row 01, column 3 ends up with subNo 9 at (135, 53).
        img013.Name = "img013"
        img013.origin = New System.Drawing.Point(0, 0)
        img013.Size = New System.Drawing.Size(32, 32)
        img013.subNo = 0
        img013.TabIndex = 8
        img013.throughDisp = False
        img013.unitNo = -1

        'img014
        img014.BackColor = System.Drawing.Color.Black
        img014.Location = New System.Drawing.Point(0, 0)
        img014.magnification = -1
        ' Row 01, column 4 ends up with subNo 10 at (170, 53).
        img014.Name = "img014"
        img014.origin = New System.Drawing.Point(0, 0)
        img014.Size = New System.Drawing.Size(32, 32)
        img014.subNo = 0
        img014.TabIndex = 8
        img014.throughDisp = False
        img014.unitNo = -1


        'img020 
        img020.BackColor = System.Drawing.Color.Black
        img020.Location = New System.Drawing.Point(0, 0)
        img020.magnification = -1
        ' Row 02, column 0 ends up with subNo 2 * 5 + 0 + 1 = 11 at (30, 91), since 38 * 2 + 15 =
        ' 91.
        img020.Name = "img020"
        img020.origin = New System.Drawing.Point(0, 0)
        img020.Size = New System.Drawing.Size(32, 32)
        img020.subNo = 0
        img020.TabIndex = 8
        img020.throughDisp = False
        img020.unitNo = -1

        'img021
        img021.BackColor = System.Drawing.Color.Black
        img021.Location = New System.Drawing.Point(0, 0)
        img021.magnification = -1
        ' Row 02, column 1 ends up with subNo 12 at (65, 91).
        img021.Name = "img021"
        img021.origin = New System.Drawing.Point(0, 0)
        img021.Size = New System.Drawing.Size(32, 32)
        img021.subNo = 0
        img021.TabIndex = 8
        img021.throughDisp = False
        img021.unitNo = -1

        'img022
        img022.BackColor = System.Drawing.Color.Black
        img022.Location = New System.Drawing.Point(0, 0)
        img022.magnification = -1
        ' Row 02, column 2 ends up with subNo 13 at (100, 91).
        img022.Name = "img022"
        img022.origin = New System.Drawing.Point(0, 0)
        img022.Size = New System.Drawing.Size(32, 32)
        img022.subNo = 0
        img022.TabIndex = 8
        img022.throughDisp = False
        img022.unitNo = -1

        'img023
        img023.BackColor = System.Drawing.Color.Black
        img023.Location = New System.Drawing.Point(0, 0)
        img023.magnification = -1
        ' Row 02, column 3 ends up with subNo 14 at (135, 91).
        img023.Name = "img023"
        img023.origin = New System.Drawing.Point(0, 0)
        img023.Size = New System.Drawing.Size(32, 32)
        img023.subNo = 0
        img023.TabIndex = 8
        img023.throughDisp = False
        img023.unitNo = -1

        'img024
        img024.BackColor = System.Drawing.Color.Black
        img024.Location = New System.Drawing.Point(0, 0)
        img024.magnification = -1
        ' Row 02, column 4 ends up with subNo 15 at (170, 91).
        img024.Name = "img024"
        img024.origin = New System.Drawing.Point(0, 0)
        img024.Size = New System.Drawing.Size(32, 32)
        img024.subNo = 0
        img024.TabIndex = 8
        img024.throughDisp = False
        img024.unitNo = -1


        'img030 
        img030.BackColor = System.Drawing.Color.Black
        img030.Location = New System.Drawing.Point(0, 0)
        img030.magnification = -1
        ' Row 03, column 0 ends up with subNo 16 at (30, 129), since 38 * 3 + 15 = 129.
        img030.Name = "img030"
        img030.origin = New System.Drawing.Point(0, 0)
        img030.Size = New System.Drawing.Size(32, 32)
        img030.subNo = 0
        img030.TabIndex = 8
        img030.throughDisp = False
        img030.unitNo = -1

        'img031
        img031.BackColor = System.Drawing.Color.Black
        img031.Location = New System.Drawing.Point(0, 0)
        img031.magnification = -1
        ' Row 03, column 1 ends up with subNo 17 at (65, 129).
        img031.Name = "img031"
        img031.origin = New System.Drawing.Point(0, 0)
        img031.Size = New System.Drawing.Size(32, 32)
        img031.subNo = 0
        img031.TabIndex = 8
        img031.throughDisp = False
        img031.unitNo = -1

        'img032
        img032.BackColor = System.Drawing.Color.Black
        img032.Location = New System.Drawing.Point(0, 0)
        img032.magnification = -1
        ' Row 03, column 2 ends up with subNo 18 at (100, 129).
        img032.Name = "img032"
        img032.origin = New System.Drawing.Point(0, 0)
        img032.Size = New System.Drawing.Size(32, 32)
        img032.subNo = 0
        img032.TabIndex = 8
        img032.throughDisp = False
        img032.unitNo = -1

        'img033
        img033.BackColor = System.Drawing.Color.Black
        img033.Location = New System.Drawing.Point(0, 0)
        img033.magnification = -1
        ' Row 03, column 3 ends up with subNo 19 at (135, 129).
        img033.Name = "img033"
        img033.origin = New System.Drawing.Point(0, 0)
        img033.Size = New System.Drawing.Size(32, 32)
        img033.subNo = 0
        img033.TabIndex = 8
        img033.throughDisp = False
        img033.unitNo = -1

        'img034
        img034.BackColor = System.Drawing.Color.Black
        img034.Location = New System.Drawing.Point(0, 0)
        img034.magnification = -1
        ' Row 03, column 4 ends up with subNo 20 at (170, 129).
        img034.Name = "img034"
        img034.origin = New System.Drawing.Point(0, 0)
        img034.Size = New System.Drawing.Size(32, 32)
        img034.subNo = 0
        img034.TabIndex = 8
        img034.throughDisp = False
        img034.unitNo = -1

        'img040 
        img040.BackColor = System.Drawing.Color.Black
        img040.Location = New System.Drawing.Point(0, 0)
        img040.magnification = -1
        ' Row 04, column 0 ends up with subNo 21 at (30, 167), since 38 * 4 + 15 = 167.
        img040.Name = "img040"
        img040.origin = New System.Drawing.Point(0, 0)
        img040.Size = New System.Drawing.Size(32, 32)
        img040.subNo = 0
        img040.TabIndex = 8
        img040.throughDisp = False
        img040.unitNo = -1

        'img041
        img041.BackColor = System.Drawing.Color.Black
        img041.Location = New System.Drawing.Point(0, 0)
        img041.magnification = -1
        ' Row 04, column 1 ends up with subNo 22 at (65, 167).
        img041.Name = "img041"
        img041.origin = New System.Drawing.Point(0, 0)
        img041.Size = New System.Drawing.Size(32, 32)
        img041.subNo = 0
        img041.TabIndex = 8
        img041.throughDisp = False
        img041.unitNo = -1

        'img042
        img042.BackColor = System.Drawing.Color.Black
        img042.Location = New System.Drawing.Point(0, 0)
        img042.magnification = -1
        ' Row 04, column 2 ends up with subNo 23 at (100, 167).
        img042.Name = "img042"
        img042.origin = New System.Drawing.Point(0, 0)
        img042.Size = New System.Drawing.Size(32, 32)
        img042.subNo = 0
        img042.TabIndex = 8
        img042.throughDisp = False
        img042.unitNo = -1

        'img043
        img043.BackColor = System.Drawing.Color.Black
        img043.Location = New System.Drawing.Point(0, 0)
        img043.magnification = -1
        ' Row 04, column 3 ends up with subNo 24 at (135, 167).
        img043.Name = "img043"
        img043.origin = New System.Drawing.Point(0, 0)
        img043.Size = New System.Drawing.Size(32, 32)
        img043.subNo = 0
        img043.TabIndex = 8
        img043.throughDisp = False
        img043.unitNo = -1

        'img044
        img044.BackColor = System.Drawing.Color.Black
        img044.Location = New System.Drawing.Point(0, 0)
        img044.magnification = -1
        ' Row 04, column 4 ends up with subNo 25 at (170, 167).
        img044.Name = "img044"
        img044.origin = New System.Drawing.Point(0, 0)
        img044.Size = New System.Drawing.Size(32, 32)
        img044.subNo = 0
        img044.TabIndex = 8
        img044.throughDisp = False
        img044.unitNo = -1

        'img050 
        img050.BackColor = System.Drawing.Color.Black
        img050.Location = New System.Drawing.Point(0, 0)
        img050.magnification = -1
        ' Row 05, column 0 ends up with subNo 26 at (30, 205), since 38 * 5 + 15 = 205.
        img050.Name = "img050"
        img050.origin = New System.Drawing.Point(0, 0)
        img050.Size = New System.Drawing.Size(32, 32)
        img050.subNo = 0
        img050.TabIndex = 8
        img050.throughDisp = False
        img050.unitNo = -1

        'img051
        img051.BackColor = System.Drawing.Color.Black
        img051.Location = New System.Drawing.Point(0, 0)
        img051.magnification = -1
        ' Row 05, column 1 ends up with subNo 27 at (65, 205).
        img051.Name = "img051"
        img051.origin = New System.Drawing.Point(0, 0)
        img051.Size = New System.Drawing.Size(32, 32)
        img051.subNo = 0
        img051.TabIndex = 8
        img051.throughDisp = False
        img051.unitNo = -1

        'img052
        img052.BackColor = System.Drawing.Color.Black
        img052.Location = New System.Drawing.Point(0, 0)
        img052.magnification = -1
        ' Row 05, column 2 ends up with subNo 28 at (100, 205).
        img052.Name = "img052"
        img052.origin = New System.Drawing.Point(0, 0)
        img052.Size = New System.Drawing.Size(32, 32)
        img052.subNo = 0
        img052.TabIndex = 8
        img052.throughDisp = False
        img052.unitNo = -1

        'img053
        img053.BackColor = System.Drawing.Color.Black
        img053.Location = New System.Drawing.Point(0, 0)
        img053.magnification = -1
        ' Row 05, column 3 ends up with subNo 29 at (135, 205).
        img053.Name = "img053"
        img053.origin = New System.Drawing.Point(0, 0)
        img053.Size = New System.Drawing.Size(32, 32)
        img053.subNo = 0
        img053.TabIndex = 8
        img053.throughDisp = False
        img053.unitNo = -1

        'img054
        img054.BackColor = System.Drawing.Color.Black
        img054.Location = New System.Drawing.Point(0, 0)
        img054.magnification = -1
        ' Row 05, column 4 ends up with subNo 30 at (170, 205).
        img054.Name = "img054"
        img054.origin = New System.Drawing.Point(0, 0)
        img054.Size = New System.Drawing.Size(32, 32)
        img054.subNo = 0
        img054.TabIndex = 8
        img054.throughDisp = False
        img054.unitNo = -1

        'img060 
        img060.BackColor = System.Drawing.Color.Black
        img060.Location = New System.Drawing.Point(0, 0)
        img060.magnification = -1
        ' Row 06, column 0 ends up with subNo 31 at (30, 243), since 38 * 6 + 15 = 243.
        img060.Name = "img060"
        img060.origin = New System.Drawing.Point(0, 0)
        img060.Size = New System.Drawing.Size(32, 32)
        img060.subNo = 0
        img060.TabIndex = 8
        img060.throughDisp = False
        img060.unitNo = -1

        'img061
        img061.BackColor = System.Drawing.Color.Black
        img061.Location = New System.Drawing.Point(0, 0)
        img061.magnification = -1
        ' Row 06, column 1 ends up with subNo 32 at (65, 243).
        img061.Name = "img061"
        img061.origin = New System.Drawing.Point(0, 0)
        img061.Size = New System.Drawing.Size(32, 32)
        img061.subNo = 0
        img061.TabIndex = 8
        img061.throughDisp = False
        img061.unitNo = -1

        'img062
        img062.BackColor = System.Drawing.Color.Black
        img062.Location = New System.Drawing.Point(0, 0)
        img062.magnification = -1
        ' Row 06, column 2 ends up with subNo 33 at (100, 243).
        img062.Name = "img062"
        img062.origin = New System.Drawing.Point(0, 0)
        img062.Size = New System.Drawing.Size(32, 32)
        img062.subNo = 0
        img062.TabIndex = 8
        img062.throughDisp = False
        img062.unitNo = -1

        'img063
        img063.BackColor = System.Drawing.Color.Black
        img063.Location = New System.Drawing.Point(0, 0)
        img063.magnification = -1
        ' Row 06, column 3 ends up with subNo 34 at (135, 243).
        img063.Name = "img063"
        img063.origin = New System.Drawing.Point(0, 0)
        img063.Size = New System.Drawing.Size(32, 32)
        img063.subNo = 0
        img063.TabIndex = 8
        img063.throughDisp = False
        img063.unitNo = -1

        'img064
        img064.BackColor = System.Drawing.Color.Black
        img064.Location = New System.Drawing.Point(0, 0)
        img064.magnification = -1
        ' Row 06, column 4 ends up with subNo 35 at (170, 243).
        img064.Name = "img064"
        img064.origin = New System.Drawing.Point(0, 0)
        img064.Size = New System.Drawing.Size(32, 32)
        img064.subNo = 0
        img064.TabIndex = 8
        img064.throughDisp = False
        img064.unitNo = -1

        'img070 
        img070.BackColor = System.Drawing.Color.Black
        img070.Location = New System.Drawing.Point(0, 0)
        img070.magnification = -1
        ' Row 07, column 0 ends up with subNo 36 at (30, 281), since 38 * 7 + 15 = 281.
        img070.Name = "img070"
        img070.origin = New System.Drawing.Point(0, 0)
        img070.Size = New System.Drawing.Size(32, 32)
        img070.subNo = 0
        img070.TabIndex = 8
        img070.throughDisp = False
        img070.unitNo = -1

        'img071
        img071.BackColor = System.Drawing.Color.Black
        img071.Location = New System.Drawing.Point(0, 0)
        img071.magnification = -1
        ' Row 07, column 1 ends up with subNo 37 at (65, 281).
        img071.Name = "img071"
        img071.origin = New System.Drawing.Point(0, 0)
        img071.Size = New System.Drawing.Size(32, 32)
        img071.subNo = 0
        img071.TabIndex = 8
        img071.throughDisp = False
        img071.unitNo = -1

        'img072
        img072.BackColor = System.Drawing.Color.Black
        img072.Location = New System.Drawing.Point(0, 0)
        img072.magnification = -1
        ' Row 07, column 2 ends up with subNo 38 at (100, 281).
        img072.Name = "img072"
        img072.origin = New System.Drawing.Point(0, 0)
        img072.Size = New System.Drawing.Size(32, 32)
        img072.subNo = 0
        img072.TabIndex = 8
        img072.throughDisp = False
        img072.unitNo = -1

        'img073
        img073.BackColor = System.Drawing.Color.Black
        img073.Location = New System.Drawing.Point(0, 0)
        img073.magnification = -1
        ' Row 07, column 3 ends up with subNo 7 * 5 + 3 + 1 = 39 at (135, 281).
        img073.Name = "img073"
        img073.origin = New System.Drawing.Point(0, 0)
        img073.Size = New System.Drawing.Size(32, 32)
        img073.subNo = 0
        img073.TabIndex = 8
        img073.throughDisp = False
        img073.unitNo = -1

        'img074
        img074.BackColor = System.Drawing.Color.Black
        img074.Location = New System.Drawing.Point(0, 0)
        img074.magnification = -1
        ' Row 07, column 4 ends up with subNo 40 at (170, 281).
        img074.Name = "img074"
        img074.origin = New System.Drawing.Point(0, 0)
        img074.Size = New System.Drawing.Size(32, 32)
        img074.subNo = 0
        img074.TabIndex = 8
        img074.throughDisp = False
        img074.unitNo = -1

        'img080 
        img080.BackColor = System.Drawing.Color.Black
        img080.Location = New System.Drawing.Point(0, 0)
        img080.magnification = -1
        ' Row 08, column 0 ends up with subNo 41 at (30, 319), since 38 * 8 + 15 = 319.
        img080.Name = "img080"
        img080.origin = New System.Drawing.Point(0, 0)
        img080.Size = New System.Drawing.Size(32, 32)
        img080.subNo = 0
        img080.TabIndex = 8
        img080.throughDisp = False
        img080.unitNo = -1

        'img081
        img081.BackColor = System.Drawing.Color.Black
        img081.Location = New System.Drawing.Point(0, 0)
        img081.magnification = -1
        ' Row 08, column 1 ends up with subNo 42 at (65, 319).
        img081.Name = "img081"
        img081.origin = New System.Drawing.Point(0, 0)
        img081.Size = New System.Drawing.Size(32, 32)
        img081.subNo = 0
        img081.TabIndex = 8
        img081.throughDisp = False
        img081.unitNo = -1

        'img082
        img082.BackColor = System.Drawing.Color.Black
        img082.Location = New System.Drawing.Point(0, 0)
        img082.magnification = -1
        ' Row 08, column 2 ends up with subNo 43 at (100, 319).
        img082.Name = "img082"
        img082.origin = New System.Drawing.Point(0, 0)
        img082.Size = New System.Drawing.Size(32, 32)
        img082.subNo = 0
        img082.TabIndex = 8
        img082.throughDisp = False
        img082.unitNo = -1

        'img083
        img083.BackColor = System.Drawing.Color.Black
        img083.Location = New System.Drawing.Point(0, 0)
        img083.magnification = -1
        ' Row 08, column 3 ends up with subNo 44 at (135, 319).
        img083.Name = "img083"
        img083.origin = New System.Drawing.Point(0, 0)
        img083.Size = New System.Drawing.Size(32, 32)
        img083.subNo = 0
        img083.TabIndex = 8
        img083.throughDisp = False
        img083.unitNo = -1

        'img084
        img084.BackColor = System.Drawing.Color.Black
        img084.Location = New System.Drawing.Point(0, 0)
        img084.magnification = -1
        ' Row 08, column 4 ends up with subNo 45 at (170, 319).
        img084.Name = "img084"
        img084.origin = New System.Drawing.Point(0, 0)
        img084.Size = New System.Drawing.Size(32, 32)
        img084.subNo = 0
        img084.TabIndex = 8
        img084.throughDisp = False
        img084.unitNo = -1

        'img090 
        img090.BackColor = System.Drawing.Color.Black
        img090.Location = New System.Drawing.Point(0, 0)
        img090.magnification = -1
        ' Row 09, column 0 ends up with subNo 46 at (30, 357), since 38 * 9 + 15 = 357.
        img090.Name = "img090"
        img090.origin = New System.Drawing.Point(0, 0)
        img090.Size = New System.Drawing.Size(32, 32)
        img090.subNo = 0
        img090.TabIndex = 8
        img090.throughDisp = False
        img090.unitNo = -1

        'img091
        img091.BackColor = System.Drawing.Color.Black
        img091.Location = New System.Drawing.Point(0, 0)
        img091.magnification = -1
        ' Row 09, column 1 ends up with subNo 47 at (65, 357).
        img091.Name = "img091"
        img091.origin = New System.Drawing.Point(0, 0)
        img091.Size = New System.Drawing.Size(32, 32)
        img091.subNo = 0
        img091.TabIndex = 8
        img091.throughDisp = False
        img091.unitNo = -1

        'img092
        img092.BackColor = System.Drawing.Color.Black
        img092.Location = New System.Drawing.Point(0, 0)
        img092.magnification = -1
        ' Row 09, column 2 ends up with subNo 48 at (100, 357).
        img092.Name = "img092"
        img092.origin = New System.Drawing.Point(0, 0)
        img092.Size = New System.Drawing.Size(32, 32)
        img092.subNo = 0
        img092.TabIndex = 8
        img092.throughDisp = False
        img092.unitNo = -1

        'img093
        img093.BackColor = System.Drawing.Color.Black
        img093.Location = New System.Drawing.Point(0, 0)
        img093.magnification = -1
        ' Row 09, column 3 ends up with subNo 49 at (135, 357).
        img093.Name = "img093"
        img093.origin = New System.Drawing.Point(0, 0)
        img093.Size = New System.Drawing.Size(32, 32)
        img093.subNo = 0
        img093.TabIndex = 8
        img093.throughDisp = False
        img093.unitNo = -1

        'img094
        img094.BackColor = System.Drawing.Color.Black
        img094.Location = New System.Drawing.Point(0, 0)
        img094.magnification = -1
        ' Row 09, column 4 ends up with subNo 50 at (170, 357).
        img094.Name = "img094"
        img094.origin = New System.Drawing.Point(0, 0)
        img094.Size = New System.Drawing.Size(32, 32)
        img094.subNo = 0
        img094.TabIndex = 8
        img094.throughDisp = False
        img094.unitNo = -1

        'img100 
        img100.BackColor = System.Drawing.Color.Black
        img100.Location = New System.Drawing.Point(0, 0)
        img100.magnification = -1
        ' Row 10, column 0 ends up with subNo 51 at (30, 395), since 38 * 10 + 15 = 395.
        img100.Name = "img100"
        img100.origin = New System.Drawing.Point(0, 0)
        img100.Size = New System.Drawing.Size(32, 32)
        img100.subNo = 0
        img100.TabIndex = 8
        img100.throughDisp = False
        img100.unitNo = -1

        'img101
        img101.BackColor = System.Drawing.Color.Black
        img101.Location = New System.Drawing.Point(0, 0)
        img101.magnification = -1
        ' Row 10, column 1 ends up with subNo 52 at (65, 395).
        img101.Name = "img101"
        img101.origin = New System.Drawing.Point(0, 0)
        img101.Size = New System.Drawing.Size(32, 32)
        img101.subNo = 0
        img101.TabIndex = 8
        img101.throughDisp = False
        img101.unitNo = -1

        'img102
        img102.BackColor = System.Drawing.Color.Black
        img102.Location = New System.Drawing.Point(0, 0)
        img102.magnification = -1
        ' Row 10, column 2 ends up with subNo 53 at (100, 395).
        img102.Name = "img102"
        img102.origin = New System.Drawing.Point(0, 0)
        img102.Size = New System.Drawing.Size(32, 32)
        img102.subNo = 0
        img102.TabIndex = 8
        img102.throughDisp = False
        img102.unitNo = -1

        'img103
        img103.BackColor = System.Drawing.Color.Black
        img103.Location = New System.Drawing.Point(0, 0)
        img103.magnification = -1
        ' Row 10, column 3 ends up with subNo 54 at (135, 395).
        img103.Name = "img103"
        img103.origin = New System.Drawing.Point(0, 0)
        img103.Size = New System.Drawing.Size(32, 32)
        img103.subNo = 0
        img103.TabIndex = 8
        img103.throughDisp = False
        img103.unitNo = -1

        'img104
        img104.BackColor = System.Drawing.Color.Black
        img104.Location = New System.Drawing.Point(0, 0)
        img104.magnification = -1
        ' Row 10, column 4 ends up with subNo 55 at (170, 395).
        img104.Name = "img104"
        img104.origin = New System.Drawing.Point(0, 0)
        img104.Size = New System.Drawing.Size(32, 32)
        img104.subNo = 0
        img104.TabIndex = 8
        img104.throughDisp = False
        img104.unitNo = -1

        'img110 
        img110.BackColor = System.Drawing.Color.Black
        img110.Location = New System.Drawing.Point(0, 0)
        img110.magnification = -1
        ' Row 11, column 0 ends up with subNo 56 at (30, 433), since 38 * 11 + 15 = 433.
        img110.Name = "img110"
        img110.origin = New System.Drawing.Point(0, 0)
        img110.Size = New System.Drawing.Size(32, 32)
        img110.subNo = 0
        img110.TabIndex = 8
        img110.throughDisp = False
        img110.unitNo = -1

        'img111
        img111.BackColor = System.Drawing.Color.Black
        img111.Location = New System.Drawing.Point(0, 0)
        img111.magnification = -1
        ' Row 11, column 1 ends up with subNo 57 at (65, 433).
        img111.Name = "img111"
        img111.origin = New System.Drawing.Point(0, 0)
        img111.Size = New System.Drawing.Size(32, 32)
        img111.subNo = 0
        img111.TabIndex = 8
        img111.throughDisp = False
        img111.unitNo = -1

        'img112
        img112.BackColor = System.Drawing.Color.Black
        img112.Location = New System.Drawing.Point(0, 0)
        img112.magnification = -1
        ' Row 11, column 2 ends up with subNo 58 at (100, 433).
        img112.Name = "img112"
        img112.origin = New System.Drawing.Point(0, 0)
        img112.Size = New System.Drawing.Size(32, 32)
        img112.subNo = 0
        img112.TabIndex = 8
        img112.throughDisp = False
        img112.unitNo = -1

        'img113
        img113.BackColor = System.Drawing.Color.Black
        img113.Location = New System.Drawing.Point(0, 0)
        img113.magnification = -1
        ' Row 11, column 3 ends up with subNo 59 at (135, 433).
        img113.Name = "img113"
        img113.origin = New System.Drawing.Point(0, 0)
        img113.Size = New System.Drawing.Size(32, 32)
        img113.subNo = 0
        img113.TabIndex = 8
        img113.throughDisp = False
        img113.unitNo = -1

        'img114
        img114.BackColor = System.Drawing.Color.Black
        img114.Location = New System.Drawing.Point(0, 0)
        img114.magnification = -1
        ' Row 11, column 4 gets subNo 60, the last number in the left block. Row 12 continues the
        ' count at 61.
        img114.Name = "img114"
        img114.origin = New System.Drawing.Point(0, 0)
        img114.Size = New System.Drawing.Size(32, 32)
        img114.subNo = 0
        img114.TabIndex = 8
        img114.throughDisp = False
        img114.unitNo = -1

        'img120 
        img120.BackColor = System.Drawing.Color.Black
        img120.Location = New System.Drawing.Point(0, 0)
        img120.magnification = -1
        ' Row 12, column 0 fails row < 12 and meets row < 24, so it gets subNo 61 at (240, 15): 30
        ' + 210 = 240, and 38 * 12 + 15 - 456 = 15.
        img120.Name = "img120"
        img120.origin = New System.Drawing.Point(0, 0)
        img120.Size = New System.Drawing.Size(32, 32)
        img120.subNo = 0
        img120.TabIndex = 8
        img120.throughDisp = False
        img120.unitNo = -1

        'img121
        img121.BackColor = System.Drawing.Color.Black
        img121.Location = New System.Drawing.Point(0, 0)
        img121.magnification = -1
        ' Row 12, column 1 ends up with subNo 62 at (275, 15).
        img121.Name = "img121"
        img121.origin = New System.Drawing.Point(0, 0)
        img121.Size = New System.Drawing.Size(32, 32)
        img121.subNo = 0
        img121.TabIndex = 8
        img121.throughDisp = False
        img121.unitNo = -1

        'img122
        img122.BackColor = System.Drawing.Color.Black
        img122.Location = New System.Drawing.Point(0, 0)
        img122.magnification = -1
        ' Row 12, column 2 ends up with subNo 63 at (310, 15).
        img122.Name = "img122"
        img122.origin = New System.Drawing.Point(0, 0)
        img122.Size = New System.Drawing.Size(32, 32)
        img122.subNo = 0
        img122.TabIndex = 8
        img122.throughDisp = False
        img122.unitNo = -1

        'img123
        img123.BackColor = System.Drawing.Color.Black
        img123.Location = New System.Drawing.Point(0, 0)
        img123.magnification = -1
        ' If this Name read "img213", the final pass would treat the tile as row 21, column 3 and
        ' give it subNo 109 at (345, 357), the same slot as the real img213.
        img123.Name = "img123"
        img123.origin = New System.Drawing.Point(0, 0)
        img123.Size = New System.Drawing.Size(32, 32)
        img123.subNo = 0
        img123.TabIndex = 8
        img123.throughDisp = False
        img123.unitNo = -1

        'img124
        img124.BackColor = System.Drawing.Color.Black
        img124.Location = New System.Drawing.Point(0, 0)
        img124.magnification = -1
        ' Row 12, column 4 ends up with subNo 65 at (380, 15).
        img124.Name = "img124"
        img124.origin = New System.Drawing.Point(0, 0)
        img124.Size = New System.Drawing.Size(32, 32)
        img124.subNo = 0
        img124.TabIndex = 8
        img124.throughDisp = False
        img124.unitNo = -1

        'img130 
        img130.BackColor = System.Drawing.Color.Black
        img130.Location = New System.Drawing.Point(0, 0)
        img130.magnification = -1
        ' Row 13, column 0 is the second row of the middle block. It ends up with subNo 66 at
        ' (240, 53), level with img010.
        img130.Name = "img130"
        img130.origin = New System.Drawing.Point(0, 0)
        img130.Size = New System.Drawing.Size(32, 32)
        img130.subNo = 0
        img130.TabIndex = 8
        img130.throughDisp = False
        img130.unitNo = -1

        'img131
        img131.BackColor = System.Drawing.Color.Black
        img131.Location = New System.Drawing.Point(0, 0)
        img131.magnification = -1
        ' Row 13, column 1 ends up with subNo 67 at (275, 53).
        img131.Name = "img131"
        img131.origin = New System.Drawing.Point(0, 0)
        img131.Size = New System.Drawing.Size(32, 32)
        img131.subNo = 0
        img131.TabIndex = 8
        img131.throughDisp = False
        img131.unitNo = -1

        'img132
        img132.BackColor = System.Drawing.Color.Black
        img132.Location = New System.Drawing.Point(0, 0)
        img132.magnification = -1
        ' Row 13, column 2 ends up with subNo 68 at (310, 53).
        img132.Name = "img132"
        img132.origin = New System.Drawing.Point(0, 0)
        img132.Size = New System.Drawing.Size(32, 32)
        img132.subNo = 0
        img132.TabIndex = 8
        img132.throughDisp = False
        img132.unitNo = -1

        'img133
        img133.BackColor = System.Drawing.Color.Black
        img133.Location = New System.Drawing.Point(0, 0)
        img133.magnification = -1
        ' Row 13, column 3 ends up with subNo 69 at (345, 53).
        img133.Name = "img133"
        img133.origin = New System.Drawing.Point(0, 0)
        img133.Size = New System.Drawing.Size(32, 32)
        img133.subNo = 0
        img133.TabIndex = 8
        img133.throughDisp = False
        img133.unitNo = -1

        'img134
        img134.BackColor = System.Drawing.Color.Black
        img134.Location = New System.Drawing.Point(0, 0)
        img134.magnification = -1
        ' Row 13, column 4 ends up with subNo 70 at (380, 53).
        img134.Name = "img134"
        img134.origin = New System.Drawing.Point(0, 0)
        img134.Size = New System.Drawing.Size(32, 32)
        img134.subNo = 0
        img134.TabIndex = 8
        img134.throughDisp = False
        img134.unitNo = -1

        'img140 
        img140.BackColor = System.Drawing.Color.Black
        img140.Location = New System.Drawing.Point(0, 0)
        img140.magnification = -1
        ' Row 14, column 0 ends up with subNo 71 at (240, 91), since 38 * 14 + 15 - 456 = 91.
        img140.Name = "img140"
        img140.origin = New System.Drawing.Point(0, 0)
        img140.Size = New System.Drawing.Size(32, 32)
        img140.subNo = 0
        img140.TabIndex = 8
        img140.throughDisp = False
        img140.unitNo = -1

        'img141
        img141.BackColor = System.Drawing.Color.Black
        img141.Location = New System.Drawing.Point(0, 0)
        img141.magnification = -1
        ' Row 14, column 1 ends up with subNo 72 at (275, 91).
        img141.Name = "img141"
        img141.origin = New System.Drawing.Point(0, 0)
        img141.Size = New System.Drawing.Size(32, 32)
        img141.subNo = 0
        img141.TabIndex = 8
        img141.throughDisp = False
        img141.unitNo = -1

        'img142
        img142.BackColor = System.Drawing.Color.Black
        img142.Location = New System.Drawing.Point(0, 0)
        img142.magnification = -1
        ' Row 14, column 2 ends up with subNo 73 at (310, 91).
        img142.Name = "img142"
        img142.origin = New System.Drawing.Point(0, 0)
        img142.Size = New System.Drawing.Size(32, 32)
        img142.subNo = 0
        img142.TabIndex = 8
        img142.throughDisp = False
        img142.unitNo = -1

        'img143
        img143.BackColor = System.Drawing.Color.Black
        img143.Location = New System.Drawing.Point(0, 0)
        img143.magnification = -1
        ' Row 14, column 3 ends up with subNo 74 at (345, 91).
        img143.Name = "img143"
        img143.origin = New System.Drawing.Point(0, 0)
        img143.Size = New System.Drawing.Size(32, 32)
        img143.subNo = 0
        img143.TabIndex = 8
        img143.throughDisp = False
        img143.unitNo = -1

        'img144
        img144.BackColor = System.Drawing.Color.Black
        img144.Location = New System.Drawing.Point(0, 0)
        img144.magnification = -1
        ' Row 14, column 4 ends up with subNo 75 at (380, 91).
        img144.Name = "img144"
        img144.origin = New System.Drawing.Point(0, 0)
        img144.Size = New System.Drawing.Size(32, 32)
        img144.subNo = 0
        img144.TabIndex = 8
        img144.throughDisp = False
        img144.unitNo = -1

        'img150 
        img150.BackColor = System.Drawing.Color.Black
        img150.Location = New System.Drawing.Point(0, 0)
        img150.magnification = -1
        ' Row 15, column 0 ends up with subNo 76 at (240, 129), level with row 03.
        img150.Name = "img150"
        img150.origin = New System.Drawing.Point(0, 0)
        img150.Size = New System.Drawing.Size(32, 32)
        img150.subNo = 0
        img150.TabIndex = 8
        img150.throughDisp = False
        img150.unitNo = -1

        'img151
        img151.BackColor = System.Drawing.Color.Black
        img151.Location = New System.Drawing.Point(0, 0)
        img151.magnification = -1
        ' Row 15, column 1 ends up with subNo 77 at (275, 129).
        img151.Name = "img151"
        img151.origin = New System.Drawing.Point(0, 0)
        img151.Size = New System.Drawing.Size(32, 32)
        img151.subNo = 0
        img151.TabIndex = 8
        img151.throughDisp = False
        img151.unitNo = -1

        'img152
        img152.BackColor = System.Drawing.Color.Black
        img152.Location = New System.Drawing.Point(0, 0)
        img152.magnification = -1
        ' Row 15, column 2 ends up with subNo 78 at (310, 129).
        img152.Name = "img152"
        img152.origin = New System.Drawing.Point(0, 0)
        img152.Size = New System.Drawing.Size(32, 32)
        img152.subNo = 0
        img152.TabIndex = 8
        img152.throughDisp = False
        img152.unitNo = -1

        'img153
        img153.BackColor = System.Drawing.Color.Black
        img153.Location = New System.Drawing.Point(0, 0)
        img153.magnification = -1
        ' Row 15, column 3 ends up with subNo 79 at (345, 129).
        img153.Name = "img153"
        img153.origin = New System.Drawing.Point(0, 0)
        img153.Size = New System.Drawing.Size(32, 32)
        img153.subNo = 0
        img153.TabIndex = 8
        img153.throughDisp = False
        img153.unitNo = -1

        'img154
        img154.BackColor = System.Drawing.Color.Black
        img154.Location = New System.Drawing.Point(0, 0)
        img154.magnification = -1
        ' Row 15, column 4 ends up with subNo 80 at (380, 129).
        img154.Name = "img154"
        img154.origin = New System.Drawing.Point(0, 0)
        img154.Size = New System.Drawing.Size(32, 32)
        img154.subNo = 0
        img154.TabIndex = 8
        img154.throughDisp = False
        img154.unitNo = -1

        'img160 
        img160.BackColor = System.Drawing.Color.Black
        img160.Location = New System.Drawing.Point(0, 0)
        img160.magnification = -1
        ' Row 16, column 0 ends up with subNo 81 at (240, 167), level with row 04.
        img160.Name = "img160"
        img160.origin = New System.Drawing.Point(0, 0)
        img160.Size = New System.Drawing.Size(32, 32)
        img160.subNo = 0
        img160.TabIndex = 8
        img160.throughDisp = False
        img160.unitNo = -1

        'img161
        img161.BackColor = System.Drawing.Color.Black
        img161.Location = New System.Drawing.Point(0, 0)
        img161.magnification = -1
        ' Row 16, column 1 ends up with subNo 82 at (275, 167).
        img161.Name = "img161"
        img161.origin = New System.Drawing.Point(0, 0)
        img161.Size = New System.Drawing.Size(32, 32)
        img161.subNo = 0
        img161.TabIndex = 8
        img161.throughDisp = False
        img161.unitNo = -1

        'img162
        img162.BackColor = System.Drawing.Color.Black
        img162.Location = New System.Drawing.Point(0, 0)
        img162.magnification = -1
        ' Row 16, column 2 ends up with subNo 83 at (310, 167).
        img162.Name = "img162"
        img162.origin = New System.Drawing.Point(0, 0)
        img162.Size = New System.Drawing.Size(32, 32)
        img162.subNo = 0
        img162.TabIndex = 8
        img162.throughDisp = False
        img162.unitNo = -1

        'img163
        img163.BackColor = System.Drawing.Color.Black
        img163.Location = New System.Drawing.Point(0, 0)
        img163.magnification = -1
        ' Row 16, column 3 ends up with subNo 84 at (345, 167).
        img163.Name = "img163"
        img163.origin = New System.Drawing.Point(0, 0)
        img163.Size = New System.Drawing.Size(32, 32)
        img163.subNo = 0
        img163.TabIndex = 8
        img163.throughDisp = False
        img163.unitNo = -1

        'img164
        img164.BackColor = System.Drawing.Color.Black
        img164.Location = New System.Drawing.Point(0, 0)
        img164.magnification = -1
        ' Row 16, column 4 ends up with subNo 85 at (380, 167).
        img164.Name = "img164"
        img164.origin = New System.Drawing.Point(0, 0)
        img164.Size = New System.Drawing.Size(32, 32)
        img164.subNo = 0
        img164.TabIndex = 8
        img164.throughDisp = False
        img164.unitNo = -1

        'img170 
        img170.BackColor = System.Drawing.Color.Black
        img170.Location = New System.Drawing.Point(0, 0)
        img170.magnification = -1
        ' Row 17, column 0 ends up with subNo 86 at (240, 205), level with row 05.
        img170.Name = "img170"
        img170.origin = New System.Drawing.Point(0, 0)
        img170.Size = New System.Drawing.Size(32, 32)
        img170.subNo = 0
        img170.TabIndex = 8
        img170.throughDisp = False
        img170.unitNo = -1

        'img171
        img171.BackColor = System.Drawing.Color.Black
        img171.Location = New System.Drawing.Point(0, 0)
        img171.magnification = -1
        ' Row 17, column 1 ends up with subNo 87 at (275, 205).
        img171.Name = "img171"
        img171.origin = New System.Drawing.Point(0, 0)
        img171.Size = New System.Drawing.Size(32, 32)
        img171.subNo = 0
        img171.TabIndex = 8
        img171.throughDisp = False
        img171.unitNo = -1

        'img172
        img172.BackColor = System.Drawing.Color.Black
        img172.Location = New System.Drawing.Point(0, 0)
        img172.magnification = -1
        ' Row 17, column 2 ends up with subNo 88 at (310, 205).
        img172.Name = "img172"
        img172.origin = New System.Drawing.Point(0, 0)
        img172.Size = New System.Drawing.Size(32, 32)
        img172.subNo = 0
        img172.TabIndex = 8
        img172.throughDisp = False
        img172.unitNo = -1

        'img173
        img173.BackColor = System.Drawing.Color.Black
        img173.Location = New System.Drawing.Point(0, 0)
        img173.magnification = -1
        ' Row 17, column 3 ends up with subNo 89 at (345, 205).
        img173.Name = "img173"
        img173.origin = New System.Drawing.Point(0, 0)
        img173.Size = New System.Drawing.Size(32, 32)
        img173.subNo = 0
        img173.TabIndex = 8
        img173.throughDisp = False
        img173.unitNo = -1

        'img174
        img174.BackColor = System.Drawing.Color.Black
        img174.Location = New System.Drawing.Point(0, 0)
        img174.magnification = -1
        ' Row 17, column 4 ends up with subNo 90 at (380, 205).
        img174.Name = "img174"
        img174.origin = New System.Drawing.Point(0, 0)
        img174.Size = New System.Drawing.Size(32, 32)
        img174.subNo = 0
        img174.TabIndex = 8
        img174.throughDisp = False
        img174.unitNo = -1

        'img180 
        img180.BackColor = System.Drawing.Color.Black
        img180.Location = New System.Drawing.Point(0, 0)
        img180.magnification = -1
        ' Row 18, column 0 ends up with subNo 91 at (240, 243), since 38 * 18 + 15 - 456 = 243.
        img180.Name = "img180"
        img180.origin = New System.Drawing.Point(0, 0)
        img180.Size = New System.Drawing.Size(32, 32)
        img180.subNo = 0
        img180.TabIndex = 8
        img180.throughDisp = False
        img180.unitNo = -1

        'img181
        img181.BackColor = System.Drawing.Color.Black
        img181.Location = New System.Drawing.Point(0, 0)
        img181.magnification = -1
        ' Row 18, column 1 ends up with subNo 92 at (275, 243).
        img181.Name = "img181"
        img181.origin = New System.Drawing.Point(0, 0)
        img181.Size = New System.Drawing.Size(32, 32)
        img181.subNo = 0
        img181.TabIndex = 8
        img181.throughDisp = False
        img181.unitNo = -1

        'img182
        img182.BackColor = System.Drawing.Color.Black
        img182.Location = New System.Drawing.Point(0, 0)
        img182.magnification = -1
        ' Row 18, column 2 ends up with subNo 93 at (310, 243).
        img182.Name = "img182"
        img182.origin = New System.Drawing.Point(0, 0)
        img182.Size = New System.Drawing.Size(32, 32)
        img182.subNo = 0
        img182.TabIndex = 8
        img182.throughDisp = False
        img182.unitNo = -1

        'img183
        img183.BackColor = System.Drawing.Color.Black
        img183.Location = New System.Drawing.Point(0, 0)
        img183.magnification = -1
        ' Row 18, column 3 ends up with subNo 94 at (345, 243).
        img183.Name = "img183"
        img183.origin = New System.Drawing.Point(0, 0)
        img183.Size = New System.Drawing.Size(32, 32)
        img183.subNo = 0
        img183.TabIndex = 8
        img183.throughDisp = False
        img183.unitNo = -1

        'img184
        img184.BackColor = System.Drawing.Color.Black
        img184.Location = New System.Drawing.Point(0, 0)
        img184.magnification = -1
        ' Row 18, column 4 ends up with subNo 95 at (380, 243).
        img184.Name = "img184"
        img184.origin = New System.Drawing.Point(0, 0)
        img184.Size = New System.Drawing.Size(32, 32)
        img184.subNo = 0
        img184.TabIndex = 8
        img184.throughDisp = False
        img184.unitNo = -1

        'img190 
        img190.BackColor = System.Drawing.Color.Black
        img190.Location = New System.Drawing.Point(0, 0)
        img190.magnification = -1
        ' Row 19, column 0 ends up with subNo 96 at (240, 281), level with row 07.
        img190.Name = "img190"
        img190.origin = New System.Drawing.Point(0, 0)
        img190.Size = New System.Drawing.Size(32, 32)
        img190.subNo = 0
        img190.TabIndex = 8
        img190.throughDisp = False
        img190.unitNo = -1

        'img191
        img191.BackColor = System.Drawing.Color.Black
        img191.Location = New System.Drawing.Point(0, 0)
        img191.magnification = -1
        ' Row 19, column 1 ends up with subNo 97 at (275, 281).
        img191.Name = "img191"
        img191.origin = New System.Drawing.Point(0, 0)
        img191.Size = New System.Drawing.Size(32, 32)
        img191.subNo = 0
        img191.TabIndex = 8
        img191.throughDisp = False
        img191.unitNo = -1

        'img192
        img192.BackColor = System.Drawing.Color.Black
        img192.Location = New System.Drawing.Point(0, 0)
        img192.magnification = -1
        ' Row 19, column 2 ends up with subNo 98 at (310, 281).
        img192.Name = "img192"
        img192.origin = New System.Drawing.Point(0, 0)
        img192.Size = New System.Drawing.Size(32, 32)
        img192.subNo = 0
        img192.TabIndex = 8
        img192.throughDisp = False
        img192.unitNo = -1

        'img193
        img193.BackColor = System.Drawing.Color.Black
        img193.Location = New System.Drawing.Point(0, 0)
        img193.magnification = -1
        ' Row 19, column 3 ends up with subNo 99 at (345, 281).
        img193.Name = "img193"
        img193.origin = New System.Drawing.Point(0, 0)
        img193.Size = New System.Drawing.Size(32, 32)
        img193.subNo = 0
        img193.TabIndex = 8
        img193.throughDisp = False
        img193.unitNo = -1

        'img194
        img194.BackColor = System.Drawing.Color.Black
        img194.Location = New System.Drawing.Point(0, 0)
        img194.magnification = -1
        ' Row 19, column 4 ends up with subNo 19 * 5 + 4 + 1 = 100 at (380, 281).
        img194.Name = "img194"
        img194.origin = New System.Drawing.Point(0, 0)
        img194.Size = New System.Drawing.Size(32, 32)
        img194.subNo = 0
        img194.TabIndex = 8
        img194.throughDisp = False
        img194.unitNo = -1

        'img200 
        img200.BackColor = System.Drawing.Color.Black
        img200.Location = New System.Drawing.Point(0, 0)
        img200.magnification = -1
        ' Row 20, column 0 ends up with subNo 101 at (240, 319), level with row 08.
        img200.Name = "img200"
        img200.origin = New System.Drawing.Point(0, 0)
        img200.Size = New System.Drawing.Size(32, 32)
        img200.subNo = 0
        img200.TabIndex = 8
        img200.throughDisp = False
        img200.unitNo = -1

        'img201
        img201.BackColor = System.Drawing.Color.Black
        img201.Location = New System.Drawing.Point(0, 0)
        img201.magnification = -1
        ' Row 20, column 1 ends up with subNo 102 at (275, 319).
        img201.Name = "img201"
        img201.origin = New System.Drawing.Point(0, 0)
        img201.Size = New System.Drawing.Size(32, 32)
        img201.subNo = 0
        img201.TabIndex = 8
        img201.throughDisp = False
        img201.unitNo = -1

        'img202
        img202.BackColor = System.Drawing.Color.Black
        img202.Location = New System.Drawing.Point(0, 0)
        img202.magnification = -1
        ' Row 20, column 2 ends up with subNo 103 at (310, 319).
        img202.Name = "img202"
        img202.origin = New System.Drawing.Point(0, 0)
        img202.Size = New System.Drawing.Size(32, 32)
        img202.subNo = 0
        img202.TabIndex = 8
        img202.throughDisp = False
        img202.unitNo = -1

        'img203
        img203.BackColor = System.Drawing.Color.Black
        img203.Location = New System.Drawing.Point(0, 0)
        img203.magnification = -1
        ' Row 20, column 3 ends up with subNo 104 at (345, 319).
        img203.Name = "img203"
        img203.origin = New System.Drawing.Point(0, 0)
        img203.Size = New System.Drawing.Size(32, 32)
        img203.subNo = 0
        img203.TabIndex = 8
        img203.throughDisp = False
        img203.unitNo = -1

        'img204
        img204.BackColor = System.Drawing.Color.Black
        img204.Location = New System.Drawing.Point(0, 0)
        img204.magnification = -1
        ' Row 20, column 4 ends up with subNo 105 at (380, 319).
        img204.Name = "img204"
        img204.origin = New System.Drawing.Point(0, 0)
        img204.Size = New System.Drawing.Size(32, 32)
        img204.subNo = 0
        img204.TabIndex = 8
        img204.throughDisp = False
        img204.unitNo = -1

        'img210 
        img210.BackColor = System.Drawing.Color.Black
        img210.Location = New System.Drawing.Point(0, 0)
        img210.magnification = -1
        ' Row 21, column 0 ends up with subNo 106 at (240, 357), level with row 09.
        img210.Name = "img210"
        img210.origin = New System.Drawing.Point(0, 0)
        img210.Size = New System.Drawing.Size(32, 32)
        img210.subNo = 0
        img210.TabIndex = 8
        img210.throughDisp = False
        img210.unitNo = -1

        'img211
        img211.BackColor = System.Drawing.Color.Black
        img211.Location = New System.Drawing.Point(0, 0)
        img211.magnification = -1
        ' Row 21, column 1 ends up with subNo 107 at (275, 357).
        img211.Name = "img211"
        img211.origin = New System.Drawing.Point(0, 0)
        img211.Size = New System.Drawing.Size(32, 32)
        img211.subNo = 0
        img211.TabIndex = 8
        img211.throughDisp = False
        img211.unitNo = -1

        'img212
        img212.BackColor = System.Drawing.Color.Black
        img212.Location = New System.Drawing.Point(0, 0)
        img212.magnification = -1
        ' Row 21, column 2 ends up with subNo 108 at (310, 357).
        img212.Name = "img212"
        img212.origin = New System.Drawing.Point(0, 0)
        img212.Size = New System.Drawing.Size(32, 32)
        img212.subNo = 0
        img212.TabIndex = 8
        img212.throughDisp = False
        img212.unitNo = -1

        'img213
        img213.BackColor = System.Drawing.Color.Black
        img213.Location = New System.Drawing.Point(0, 0)
        img213.magnification = -1
        ' Row 21, column 3 ends up with subNo 109 at (345, 357).
        img213.Name = "img213"
        img213.origin = New System.Drawing.Point(0, 0)
        img213.Size = New System.Drawing.Size(32, 32)
        img213.subNo = 0
        img213.TabIndex = 8
        img213.throughDisp = False
        img213.unitNo = -1

        'img214
        img214.BackColor = System.Drawing.Color.Black
        img214.Location = New System.Drawing.Point(0, 0)
        img214.magnification = -1
        ' Row 21, column 4 ends up with subNo 110 at (380, 357).
        img214.Name = "img214"
        img214.origin = New System.Drawing.Point(0, 0)
        img214.Size = New System.Drawing.Size(32, 32)
        img214.subNo = 0
        img214.TabIndex = 8
        img214.throughDisp = False
        img214.unitNo = -1

        'img220 
        img220.BackColor = System.Drawing.Color.Black
        img220.Location = New System.Drawing.Point(0, 0)
        img220.magnification = -1
        ' Row 22, column 0 ends up with subNo 111 at (240, 395), level with row 10.
        img220.Name = "img220"
        img220.origin = New System.Drawing.Point(0, 0)
        img220.Size = New System.Drawing.Size(32, 32)
        img220.subNo = 0
        img220.TabIndex = 8
        img220.throughDisp = False
        img220.unitNo = -1

        'img221
        img221.BackColor = System.Drawing.Color.Black
        img221.Location = New System.Drawing.Point(0, 0)
        img221.magnification = -1
        ' Row 22, column 1 ends up with subNo 112 at (275, 395).
        img221.Name = "img221"
        img221.origin = New System.Drawing.Point(0, 0)
        img221.Size = New System.Drawing.Size(32, 32)
        img221.subNo = 0
        img221.TabIndex = 8
        img221.throughDisp = False
        img221.unitNo = -1

        'img222
        img222.BackColor = System.Drawing.Color.Black
        img222.Location = New System.Drawing.Point(0, 0)
        img222.magnification = -1
        ' Row 22, column 2 ends up with subNo 113 at (310, 395).
        img222.Name = "img222"
        img222.origin = New System.Drawing.Point(0, 0)
        img222.Size = New System.Drawing.Size(32, 32)
        img222.subNo = 0
        img222.TabIndex = 8
        img222.throughDisp = False
        img222.unitNo = -1

        'img223
        img223.BackColor = System.Drawing.Color.Black
        img223.Location = New System.Drawing.Point(0, 0)
        img223.magnification = -1
        ' Row 22, column 3 ends up with subNo 114 at (345, 395).
        img223.Name = "img223"
        img223.origin = New System.Drawing.Point(0, 0)
        img223.Size = New System.Drawing.Size(32, 32)
        img223.subNo = 0
        img223.TabIndex = 8
        img223.throughDisp = False
        img223.unitNo = -1

        'img224
        img224.BackColor = System.Drawing.Color.Black
        img224.Location = New System.Drawing.Point(0, 0)
        img224.magnification = -1
        ' Row 22, column 4 ends up with subNo 115 at (380, 395).
        img224.Name = "img224"
        img224.origin = New System.Drawing.Point(0, 0)
        img224.Size = New System.Drawing.Size(32, 32)
        img224.subNo = 0
        img224.TabIndex = 8
        img224.throughDisp = False
        img224.unitNo = -1


        'img230 
        img230.BackColor = System.Drawing.Color.Black
        img230.Location = New System.Drawing.Point(0, 0)
        img230.magnification = -1
        ' Row 23, column 0 is the last row of the middle block. It ends up with subNo 116 at (240,
        ' 433).
        img230.Name = "img230"
        img230.origin = New System.Drawing.Point(0, 0)
        img230.Size = New System.Drawing.Size(32, 32)
        img230.subNo = 0
        img230.TabIndex = 8
        img230.throughDisp = False
        img230.unitNo = -1

        'img231
        img231.BackColor = System.Drawing.Color.Black
        img231.Location = New System.Drawing.Point(0, 0)
        img231.magnification = -1
        ' Row 23, column 1 ends up with subNo 117 at (275, 433).
        img231.Name = "img231"
        img231.origin = New System.Drawing.Point(0, 0)
        img231.Size = New System.Drawing.Size(32, 32)
        img231.subNo = 0
        img231.TabIndex = 8
        img231.throughDisp = False
        img231.unitNo = -1

        'img232
        img232.BackColor = System.Drawing.Color.Black
        img232.Location = New System.Drawing.Point(0, 0)
        img232.magnification = -1
        ' Row 23, column 2 ends up with subNo 118 at (310, 433).
        img232.Name = "img232"
        img232.origin = New System.Drawing.Point(0, 0)
        img232.Size = New System.Drawing.Size(32, 32)
        img232.subNo = 0
        img232.TabIndex = 8
        img232.throughDisp = False
        img232.unitNo = -1

        'img233
        img233.BackColor = System.Drawing.Color.Black
        img233.Location = New System.Drawing.Point(0, 0)
        img233.magnification = -1
        ' Row 23, column 3 ends up with subNo 119 at (345, 433).
        img233.Name = "img233"
        img233.origin = New System.Drawing.Point(0, 0)
        img233.Size = New System.Drawing.Size(32, 32)
        img233.subNo = 0
        img233.TabIndex = 8
        img233.throughDisp = False
        img233.unitNo = -1

        'img234
        img234.BackColor = System.Drawing.Color.Black
        img234.Location = New System.Drawing.Point(0, 0)
        img234.magnification = -1
        ' Row 23, column 4 gets subNo 120 at (380, 433), the last tile of the middle block. Row 24
        ' is the first row to fail row < 24.
        img234.Name = "img234"
        img234.origin = New System.Drawing.Point(0, 0)
        img234.Size = New System.Drawing.Size(32, 32)
        img234.subNo = 0
        img234.TabIndex = 8
        img234.throughDisp = False
        img234.unitNo = -1

        'img240 
        img240.BackColor = System.Drawing.Color.Black
        img240.Location = New System.Drawing.Point(0, 0)
        img240.magnification = -1
        ' Row 24, column 0 starts the right block back at the top. It ends up with subNo 121 at
        ' (450, 15).
        img240.Name = "img240"
        img240.origin = New System.Drawing.Point(0, 0)
        img240.Size = New System.Drawing.Size(32, 32)
        img240.subNo = 0
        img240.TabIndex = 8
        img240.throughDisp = False
        img240.unitNo = -1

        'img241
        img241.BackColor = System.Drawing.Color.Black
        img241.Location = New System.Drawing.Point(0, 0)
        img241.magnification = -1
        ' Row 24, column 1 ends up with subNo 122 at (485, 15).
        img241.Name = "img241"
        img241.origin = New System.Drawing.Point(0, 0)
        img241.Size = New System.Drawing.Size(32, 32)
        img241.subNo = 0
        img241.TabIndex = 8
        img241.throughDisp = False
        img241.unitNo = -1

        'img242
        img242.BackColor = System.Drawing.Color.Black
        img242.Location = New System.Drawing.Point(0, 0)
        img242.magnification = -1
        ' Row 24, column 2 ends up with subNo 123 at (520, 15).
        img242.Name = "img242"
        img242.origin = New System.Drawing.Point(0, 0)
        img242.Size = New System.Drawing.Size(32, 32)
        img242.subNo = 0
        img242.TabIndex = 8
        img242.throughDisp = False
        img242.unitNo = -1

        'img243
        img243.BackColor = System.Drawing.Color.Black
        img243.Location = New System.Drawing.Point(0, 0)
        img243.magnification = -1
        ' Row 24, column 3 ends up with subNo 124 at (555, 15).
        img243.Name = "img243"
        img243.origin = New System.Drawing.Point(0, 0)
        img243.Size = New System.Drawing.Size(32, 32)
        img243.subNo = 0
        img243.TabIndex = 8
        img243.throughDisp = False
        img243.unitNo = -1

        'img244
        img244.BackColor = System.Drawing.Color.Black
        img244.Location = New System.Drawing.Point(0, 0)
        img244.magnification = -1
        ' Row 24, column 4 ends up with subNo 125 at (590, 15), since 35 * 4 + 30 + 420 = 590.
        img244.Name = "img244"
        img244.origin = New System.Drawing.Point(0, 0)
        img244.Size = New System.Drawing.Size(32, 32)
        img244.subNo = 0
        img244.TabIndex = 8
        img244.throughDisp = False
        img244.unitNo = -1

        'img250 
        img250.BackColor = System.Drawing.Color.Black
        img250.Location = New System.Drawing.Point(0, 0)
        img250.magnification = -1
        ' Row 25, column 0 ends up with subNo 126 at (450, 53), since 38 * 25 + 15 - 912 = 53.
        img250.Name = "img250"
        img250.origin = New System.Drawing.Point(0, 0)
        img250.Size = New System.Drawing.Size(32, 32)
        img250.subNo = 0
        img250.TabIndex = 8
        img250.throughDisp = False
        img250.unitNo = -1

        'img251
        img251.BackColor = System.Drawing.Color.Black
        img251.Location = New System.Drawing.Point(0, 0)
        img251.magnification = -1
        ' Row 25, column 1 ends up with subNo 127 at (485, 53).
        img251.Name = "img251"
        img251.origin = New System.Drawing.Point(0, 0)
        img251.Size = New System.Drawing.Size(32, 32)
        img251.subNo = 0
        img251.TabIndex = 8
        img251.throughDisp = False
        img251.unitNo = -1

        'img252
        img252.BackColor = System.Drawing.Color.Black
        img252.Location = New System.Drawing.Point(0, 0)
        img252.magnification = -1
        ' Row 25, column 2 ends up with subNo 128 at (520, 53).
        img252.Name = "img252"
        img252.origin = New System.Drawing.Point(0, 0)
        img252.Size = New System.Drawing.Size(32, 32)
        img252.subNo = 0
        img252.TabIndex = 8
        img252.throughDisp = False
        img252.unitNo = -1

        'img253
        img253.BackColor = System.Drawing.Color.Black
        img253.Location = New System.Drawing.Point(0, 0)
        img253.magnification = -1
        ' Row 25, column 3 ends up with subNo 129 at (555, 53).
        img253.Name = "img253"
        img253.origin = New System.Drawing.Point(0, 0)
        img253.Size = New System.Drawing.Size(32, 32)
        img253.subNo = 0
        img253.TabIndex = 8
        img253.throughDisp = False
        img253.unitNo = -1

        'img254
        img254.BackColor = System.Drawing.Color.Black
        img254.Location = New System.Drawing.Point(0, 0)
        img254.magnification = -1
        ' Row 25, column 4 ends up with subNo 130 at (590, 53).
        img254.Name = "img254"
        img254.origin = New System.Drawing.Point(0, 0)
        img254.Size = New System.Drawing.Size(32, 32)
        img254.subNo = 0
        img254.TabIndex = 8
        img254.throughDisp = False
        img254.unitNo = -1

        'img260 
        img260.BackColor = System.Drawing.Color.Black
        img260.Location = New System.Drawing.Point(0, 0)
        img260.magnification = -1
        ' Row 26, column 0 ends up with subNo 131 at (450, 91), level with rows 02 and 14.
        img260.Name = "img260"
        img260.origin = New System.Drawing.Point(0, 0)
        img260.Size = New System.Drawing.Size(32, 32)
        img260.subNo = 0
        img260.TabIndex = 8
        img260.throughDisp = False
        img260.unitNo = -1

        'img261
        img261.BackColor = System.Drawing.Color.Black
        img261.Location = New System.Drawing.Point(0, 0)
        img261.magnification = -1
        ' Row 26, column 1 ends up with subNo 132 at (485, 91).
        img261.Name = "img261"
        img261.origin = New System.Drawing.Point(0, 0)
        img261.Size = New System.Drawing.Size(32, 32)
        img261.subNo = 0
        img261.TabIndex = 8
        img261.throughDisp = False
        img261.unitNo = -1

        'img262
        img262.BackColor = System.Drawing.Color.Black
        img262.Location = New System.Drawing.Point(0, 0)
        img262.magnification = -1
        ' Row 26, column 2 ends up with subNo 133 at (520, 91).
        img262.Name = "img262"
        img262.origin = New System.Drawing.Point(0, 0)
        img262.Size = New System.Drawing.Size(32, 32)
        img262.subNo = 0
        img262.TabIndex = 8
        img262.throughDisp = False
        img262.unitNo = -1

        'img263
        img263.BackColor = System.Drawing.Color.Black
        img263.Location = New System.Drawing.Point(0, 0)
        img263.magnification = -1
        ' Row 26, column 3 ends up with subNo 134 at (555, 91).
        img263.Name = "img263"
        img263.origin = New System.Drawing.Point(0, 0)
        img263.Size = New System.Drawing.Size(32, 32)
        img263.subNo = 0
        img263.TabIndex = 8
        img263.throughDisp = False
        img263.unitNo = -1

        'img264
        img264.BackColor = System.Drawing.Color.Black
        img264.Location = New System.Drawing.Point(0, 0)
        img264.magnification = -1
        ' Row 26, column 4 ends up with subNo 135 at (590, 91).
        img264.Name = "img264"
        img264.origin = New System.Drawing.Point(0, 0)
        img264.Size = New System.Drawing.Size(32, 32)
        img264.subNo = 0
        img264.TabIndex = 8
        img264.throughDisp = False
        img264.unitNo = -1

        'img270 
        img270.BackColor = System.Drawing.Color.Black
        img270.Location = New System.Drawing.Point(0, 0)
        img270.magnification = -1
        ' Row 27, column 0 ends up with subNo 136 at (450, 129), since 38 * 27 + 15 - 912 = 129.
        img270.Name = "img270"
        img270.origin = New System.Drawing.Point(0, 0)
        img270.Size = New System.Drawing.Size(32, 32)
        img270.subNo = 0
        img270.TabIndex = 8
        img270.throughDisp = False
        img270.unitNo = -1

        'img271
        img271.BackColor = System.Drawing.Color.Black
        img271.Location = New System.Drawing.Point(0, 0)
        img271.magnification = -1
        ' Row 27, column 1 ends up with subNo 137 at (485, 129).
        img271.Name = "img271"
        img271.origin = New System.Drawing.Point(0, 0)
        img271.Size = New System.Drawing.Size(32, 32)
        img271.subNo = 0
        img271.TabIndex = 8
        img271.throughDisp = False
        img271.unitNo = -1

        'img272
        img272.BackColor = System.Drawing.Color.Black
        img272.Location = New System.Drawing.Point(0, 0)
        img272.magnification = -1
        ' Row 27, column 2 ends up with subNo 138 at (520, 129).
        img272.Name = "img272"
        img272.origin = New System.Drawing.Point(0, 0)
        img272.Size = New System.Drawing.Size(32, 32)
        img272.subNo = 0
        img272.TabIndex = 8
        img272.throughDisp = False
        img272.unitNo = -1

        'img273
        img273.BackColor = System.Drawing.Color.Black
        img273.Location = New System.Drawing.Point(0, 0)
        img273.magnification = -1
        ' Row 27, column 3 ends up with subNo 139 at (555, 129).
        img273.Name = "img273"
        img273.origin = New System.Drawing.Point(0, 0)
        img273.Size = New System.Drawing.Size(32, 32)
        img273.subNo = 0
        img273.TabIndex = 8
        img273.throughDisp = False
        img273.unitNo = -1

        'img274
        img274.BackColor = System.Drawing.Color.Black
        img274.Location = New System.Drawing.Point(0, 0)
        img274.magnification = -1
        ' Row 27, column 4 ends up with subNo 140 at (590, 129).
        img274.Name = "img274"
        img274.origin = New System.Drawing.Point(0, 0)
        img274.Size = New System.Drawing.Size(32, 32)
        img274.subNo = 0
        img274.TabIndex = 8
        img274.throughDisp = False
        img274.unitNo = -1

        'img280 
        img280.BackColor = System.Drawing.Color.Black
        img280.Location = New System.Drawing.Point(0, 0)
        img280.magnification = -1
        ' Row 28, column 0 ends up with subNo 141 at (450, 167), level with rows 04 and 16.
        img280.Name = "img280"
        img280.origin = New System.Drawing.Point(0, 0)
        img280.Size = New System.Drawing.Size(32, 32)
        img280.subNo = 0
        img280.TabIndex = 8
        img280.throughDisp = False
        img280.unitNo = -1

        'img281
        img281.BackColor = System.Drawing.Color.Black
        img281.Location = New System.Drawing.Point(0, 0)
        img281.magnification = -1
        ' Row 28, column 1 ends up with subNo 142 at (485, 167).
        img281.Name = "img281"
        img281.origin = New System.Drawing.Point(0, 0)
        img281.Size = New System.Drawing.Size(32, 32)
        img281.subNo = 0
        img281.TabIndex = 8
        img281.throughDisp = False
        img281.unitNo = -1

        'img282
        img282.BackColor = System.Drawing.Color.Black
        img282.Location = New System.Drawing.Point(0, 0)
        img282.magnification = -1
        ' Row 28, column 2 ends up with subNo 143 at (520, 167).
        img282.Name = "img282"
        img282.origin = New System.Drawing.Point(0, 0)
        img282.Size = New System.Drawing.Size(32, 32)
        img282.subNo = 0
        img282.TabIndex = 8
        img282.throughDisp = False
        img282.unitNo = -1

        'img283
        img283.BackColor = System.Drawing.Color.Black
        img283.Location = New System.Drawing.Point(0, 0)
        img283.magnification = -1
        ' Row 28, column 3 ends up with subNo 144 at (555, 167).
        img283.Name = "img283"
        img283.origin = New System.Drawing.Point(0, 0)
        img283.Size = New System.Drawing.Size(32, 32)
        img283.subNo = 0
        img283.TabIndex = 8
        img283.throughDisp = False
        img283.unitNo = -1

        'img284
        img284.BackColor = System.Drawing.Color.Black
        img284.Location = New System.Drawing.Point(0, 0)
        img284.magnification = -1
        ' Row 28, column 4 ends up with subNo 145 at (590, 167).
        img284.Name = "img284"
        img284.origin = New System.Drawing.Point(0, 0)
        img284.Size = New System.Drawing.Size(32, 32)
        img284.subNo = 0
        img284.TabIndex = 8
        img284.throughDisp = False
        img284.unitNo = -1

        'img290 
        img290.BackColor = System.Drawing.Color.Black
        img290.Location = New System.Drawing.Point(0, 0)
        img290.magnification = -1
        ' Row 29, column 0 ends up with subNo 146 at (450, 205), level with rows 05 and 17.
        img290.Name = "img290"
        img290.origin = New System.Drawing.Point(0, 0)
        img290.Size = New System.Drawing.Size(32, 32)
        img290.subNo = 0
        img290.TabIndex = 8
        img290.throughDisp = False
        img290.unitNo = -1

        'img291
        img291.BackColor = System.Drawing.Color.Black
        img291.Location = New System.Drawing.Point(0, 0)
        img291.magnification = -1
        ' Row 29, column 1 ends up with subNo 147 at (485, 205).
        img291.Name = "img291"
        img291.origin = New System.Drawing.Point(0, 0)
        img291.Size = New System.Drawing.Size(32, 32)
        img291.subNo = 0
        img291.TabIndex = 8
        img291.throughDisp = False
        img291.unitNo = -1

        'img292
        img292.BackColor = System.Drawing.Color.Black
        img292.Location = New System.Drawing.Point(0, 0)
        img292.magnification = -1
        ' Row 29, column 2 ends up with subNo 148 at (520, 205).
        img292.Name = "img292"
        img292.origin = New System.Drawing.Point(0, 0)
        img292.Size = New System.Drawing.Size(32, 32)
        img292.subNo = 0
        img292.TabIndex = 8
        img292.throughDisp = False
        img292.unitNo = -1

        'img293
        img293.BackColor = System.Drawing.Color.Black
        img293.Location = New System.Drawing.Point(0, 0)
        img293.magnification = -1
        ' Row 29, column 3 ends up with subNo 149 at (555, 205).
        img293.Name = "img293"
        img293.origin = New System.Drawing.Point(0, 0)
        img293.Size = New System.Drawing.Size(32, 32)
        img293.subNo = 0
        img293.TabIndex = 8
        img293.throughDisp = False
        img293.unitNo = -1

        'img294
        img294.BackColor = System.Drawing.Color.Black
        img294.Location = New System.Drawing.Point(0, 0)
        img294.magnification = -1
        ' Row 29, column 4 ends up with subNo 150 at (590, 205).
        img294.Name = "img294"
        img294.origin = New System.Drawing.Point(0, 0)
        img294.Size = New System.Drawing.Size(32, 32)
        img294.subNo = 0
        img294.TabIndex = 8
        img294.throughDisp = False
        img294.unitNo = -1

        'img300 
        img300.BackColor = System.Drawing.Color.Black
        img300.Location = New System.Drawing.Point(0, 0)
        img300.magnification = -1
        ' Row 30, column 0 ends up with subNo 151 at (450, 243), since 38 * 30 + 15 - 912 = 243.
        img300.Name = "img300"
        img300.origin = New System.Drawing.Point(0, 0)
        img300.Size = New System.Drawing.Size(32, 32)
        img300.subNo = 0
        img300.TabIndex = 8
        img300.throughDisp = False
        img300.unitNo = -1

        'img301
        img301.BackColor = System.Drawing.Color.Black
        img301.Location = New System.Drawing.Point(0, 0)
        img301.magnification = -1
        ' Row 30, column 1 ends up with subNo 152 at (485, 243).
        img301.Name = "img301"
        img301.origin = New System.Drawing.Point(0, 0)
        img301.Size = New System.Drawing.Size(32, 32)
        img301.subNo = 0
        img301.TabIndex = 8
        img301.throughDisp = False
        img301.unitNo = -1

        'img302
        img302.BackColor = System.Drawing.Color.Black
        img302.Location = New System.Drawing.Point(0, 0)
        img302.magnification = -1
        ' Row 30, column 2 ends up with subNo 153 at (520, 243).
        img302.Name = "img302"
        img302.origin = New System.Drawing.Point(0, 0)
        img302.Size = New System.Drawing.Size(32, 32)
        img302.subNo = 0
        img302.TabIndex = 8
        img302.throughDisp = False
        img302.unitNo = -1

        'img303
        img303.BackColor = System.Drawing.Color.Black
        img303.Location = New System.Drawing.Point(0, 0)
        img303.magnification = -1
        ' Row 30, column 3 ends up with subNo 154 at (555, 243).
        img303.Name = "img303"
        img303.origin = New System.Drawing.Point(0, 0)
        img303.Size = New System.Drawing.Size(32, 32)
        img303.subNo = 0
        img303.TabIndex = 8
        img303.throughDisp = False
        img303.unitNo = -1

        'img304
        img304.BackColor = System.Drawing.Color.Black
        img304.Location = New System.Drawing.Point(0, 0)
        img304.magnification = -1
        ' Row 30, column 4 ends up with subNo 155 at (590, 243).
        img304.Name = "img304"
        img304.origin = New System.Drawing.Point(0, 0)
        img304.Size = New System.Drawing.Size(32, 32)
        img304.subNo = 0
        img304.TabIndex = 8
        img304.throughDisp = False
        img304.unitNo = -1

        'img310 
        img310.BackColor = System.Drawing.Color.Black
        img310.Location = New System.Drawing.Point(0, 0)
        img310.magnification = -1
        ' Row 31, column 0 ends up with subNo 156 at (450, 281), level with rows 07 and 19.
        img310.Name = "img310"
        img310.origin = New System.Drawing.Point(0, 0)
        img310.Size = New System.Drawing.Size(32, 32)
        img310.subNo = 0
        img310.TabIndex = 8
        img310.throughDisp = False
        img310.unitNo = -1

        'img311
        img311.BackColor = System.Drawing.Color.Black
        img311.Location = New System.Drawing.Point(0, 0)
        img311.magnification = -1
        ' Row 31, column 1 ends up with subNo 157 at (485, 281).
        img311.Name = "img311"
        img311.origin = New System.Drawing.Point(0, 0)
        img311.Size = New System.Drawing.Size(32, 32)
        img311.subNo = 0
        img311.TabIndex = 8
        img311.throughDisp = False
        img311.unitNo = -1

        'img312
        img312.BackColor = System.Drawing.Color.Black
        img312.Location = New System.Drawing.Point(0, 0)
        img312.magnification = -1
        ' Row 31, column 2 ends up with subNo 158 at (520, 281).
        img312.Name = "img312"
        img312.origin = New System.Drawing.Point(0, 0)
        img312.Size = New System.Drawing.Size(32, 32)
        img312.subNo = 0
        img312.TabIndex = 8
        img312.throughDisp = False
        img312.unitNo = -1

        'img313
        img313.BackColor = System.Drawing.Color.Black
        img313.Location = New System.Drawing.Point(0, 0)
        img313.magnification = -1
        ' Row 31, column 3 ends up with subNo 159 at (555, 281).
        img313.Name = "img313"
        img313.origin = New System.Drawing.Point(0, 0)
        img313.Size = New System.Drawing.Size(32, 32)
        img313.subNo = 0
        img313.TabIndex = 8
        img313.throughDisp = False
        img313.unitNo = -1

        'img314
        img314.BackColor = System.Drawing.Color.Black
        img314.Location = New System.Drawing.Point(0, 0)
        img314.magnification = -1
        ' Row 31, column 4 ends up with subNo 160 at (590, 281).
        img314.Name = "img314"
        img314.origin = New System.Drawing.Point(0, 0)
        img314.Size = New System.Drawing.Size(32, 32)
        img314.subNo = 0
        img314.TabIndex = 8
        img314.throughDisp = False
        img314.unitNo = -1

        'img320 
        img320.BackColor = System.Drawing.Color.Black
        img320.Location = New System.Drawing.Point(0, 0)
        img320.magnification = -1
        ' Row 32, column 0 ends up with subNo 161 at (450, 319), level with rows 08 and 20.
        img320.Name = "img320"
        img320.origin = New System.Drawing.Point(0, 0)
        img320.Size = New System.Drawing.Size(32, 32)
        img320.subNo = 0
        img320.TabIndex = 8
        img320.throughDisp = False
        img320.unitNo = -1

        'img321
        img321.BackColor = System.Drawing.Color.Black
        img321.Location = New System.Drawing.Point(0, 0)
        img321.magnification = -1
        ' Row 32, column 1 ends up with subNo 162 at (485, 319).
        img321.Name = "img321"
        img321.origin = New System.Drawing.Point(0, 0)
        img321.Size = New System.Drawing.Size(32, 32)
        img321.subNo = 0
        img321.TabIndex = 8
        img321.throughDisp = False
        img321.unitNo = -1

        'img322
        img322.BackColor = System.Drawing.Color.Black
        img322.Location = New System.Drawing.Point(0, 0)
        img322.magnification = -1
        ' Row 32, column 2 ends up with subNo 163 at (520, 319).
        img322.Name = "img322"
        img322.origin = New System.Drawing.Point(0, 0)
        img322.Size = New System.Drawing.Size(32, 32)
        img322.subNo = 0
        img322.TabIndex = 8
        img322.throughDisp = False
        img322.unitNo = -1

        'img323
        img323.BackColor = System.Drawing.Color.Black
        img323.Location = New System.Drawing.Point(0, 0)
        img323.magnification = -1
        ' Row 32, column 3 ends up with subNo 164 at (555, 319).
        img323.Name = "img323"
        img323.origin = New System.Drawing.Point(0, 0)
        img323.Size = New System.Drawing.Size(32, 32)
        img323.subNo = 0
        img323.TabIndex = 8
        img323.throughDisp = False
        img323.unitNo = -1

        'img324
        img324.BackColor = System.Drawing.Color.Black
        img324.Location = New System.Drawing.Point(0, 0)
        img324.magnification = -1
        ' Row 32, column 4 ends up with subNo 165 at (590, 319).
        img324.Name = "img324"
        img324.origin = New System.Drawing.Point(0, 0)
        img324.Size = New System.Drawing.Size(32, 32)
        img324.subNo = 0
        img324.TabIndex = 8
        img324.throughDisp = False
        img324.unitNo = -1

        'img330 
        img330.BackColor = System.Drawing.Color.Black
        img330.Location = New System.Drawing.Point(0, 0)
        img330.magnification = -1
        ' Row 33, column 0 ends up with subNo 166 at (450, 357), since 38 * 33 + 15 - 912 = 357.
        img330.Name = "img330"
        img330.origin = New System.Drawing.Point(0, 0)
        img330.Size = New System.Drawing.Size(32, 32)
        img330.subNo = 0
        img330.TabIndex = 8
        img330.throughDisp = False
        img330.unitNo = -1

        'img331
        img331.BackColor = System.Drawing.Color.Black
        img331.Location = New System.Drawing.Point(0, 0)
        img331.magnification = -1
        ' Row 33, column 1 ends up with subNo 167 at (485, 357).
        img331.Name = "img331"
        img331.origin = New System.Drawing.Point(0, 0)
        img331.Size = New System.Drawing.Size(32, 32)
        img331.subNo = 0
        img331.TabIndex = 8
        img331.throughDisp = False
        img331.unitNo = -1

        'img332
        img332.BackColor = System.Drawing.Color.Black
        img332.Location = New System.Drawing.Point(0, 0)
        img332.magnification = -1
        ' Row 33, column 2 ends up with subNo 168 at (520, 357).
        img332.Name = "img332"
        img332.origin = New System.Drawing.Point(0, 0)
        img332.Size = New System.Drawing.Size(32, 32)
        img332.subNo = 0
        img332.TabIndex = 8
        img332.throughDisp = False
        img332.unitNo = -1

        'img333
        img333.BackColor = System.Drawing.Color.Black
        img333.Location = New System.Drawing.Point(0, 0)
        img333.magnification = -1
        ' Row 33, column 3 ends up with subNo 169 at (555, 357).
        img333.Name = "img333"
        img333.origin = New System.Drawing.Point(0, 0)
        img333.Size = New System.Drawing.Size(32, 32)
        img333.subNo = 0
        img333.TabIndex = 8
        img333.throughDisp = False
        img333.unitNo = -1

        'img334
        img334.BackColor = System.Drawing.Color.Black
        img334.Location = New System.Drawing.Point(0, 0)
        img334.magnification = -1
        ' Row 33, column 4 ends up with subNo 170 at (590, 357).
        img334.Name = "img334"
        img334.origin = New System.Drawing.Point(0, 0)
        img334.Size = New System.Drawing.Size(32, 32)
        img334.subNo = 0
        img334.TabIndex = 8
        img334.throughDisp = False
        img334.unitNo = -1


        'img340 
        img340.BackColor = System.Drawing.Color.Black
        img340.Location = New System.Drawing.Point(0, 0)
        img340.magnification = -1
        ' Row 34, column 0 ends up with subNo 171 at (450, 395), level with rows 10 and 22.
        img340.Name = "img340"
        img340.origin = New System.Drawing.Point(0, 0)
        img340.Size = New System.Drawing.Size(32, 32)
        img340.subNo = 0
        img340.TabIndex = 8
        img340.throughDisp = False
        img340.unitNo = -1

        'img341
        img341.BackColor = System.Drawing.Color.Black
        img341.Location = New System.Drawing.Point(0, 0)
        img341.magnification = -1
        ' Row 34, column 1 ends up with subNo 172 at (485, 395).
        img341.Name = "img341"
        img341.origin = New System.Drawing.Point(0, 0)
        img341.Size = New System.Drawing.Size(32, 32)
        img341.subNo = 0
        img341.TabIndex = 8
        img341.throughDisp = False
        img341.unitNo = -1

        'img342
        img342.BackColor = System.Drawing.Color.Black
        img342.Location = New System.Drawing.Point(0, 0)
        img342.magnification = -1
        ' Row 34, column 2 ends up with subNo 173 at (520, 395).
        img342.Name = "img342"
        img342.origin = New System.Drawing.Point(0, 0)
        img342.Size = New System.Drawing.Size(32, 32)
        img342.subNo = 0
        img342.TabIndex = 8
        img342.throughDisp = False
        img342.unitNo = -1

        'img343
        img343.BackColor = System.Drawing.Color.Black
        img343.Location = New System.Drawing.Point(0, 0)
        img343.magnification = -1
        ' Row 34, column 3 ends up with subNo 174 at (555, 395).
        img343.Name = "img343"
        img343.origin = New System.Drawing.Point(0, 0)
        img343.Size = New System.Drawing.Size(32, 32)
        img343.subNo = 0
        img343.TabIndex = 8
        img343.throughDisp = False
        img343.unitNo = -1

        'img344
        img344.BackColor = System.Drawing.Color.Black
        img344.Location = New System.Drawing.Point(0, 0)
        img344.magnification = -1
        ' Row 34, column 4 ends up with subNo 175 at (590, 395).
        img344.Name = "img344"
        img344.origin = New System.Drawing.Point(0, 0)
        img344.Size = New System.Drawing.Size(32, 32)
        img344.subNo = 0
        img344.TabIndex = 8
        img344.throughDisp = False
        img344.unitNo = -1


        'img350 
        img350.BackColor = System.Drawing.Color.Black
        img350.Location = New System.Drawing.Point(0, 0)
        img350.magnification = -1
        ' Row 35, column 0 ends up with subNo 176 at (450, 433), since 38 * 35 + 15 - 912 = 433.
        img350.Name = "img350"
        img350.origin = New System.Drawing.Point(0, 0)
        img350.Size = New System.Drawing.Size(32, 32)
        img350.subNo = 0
        img350.TabIndex = 8
        img350.throughDisp = False
        img350.unitNo = -1

        'img351
        img351.BackColor = System.Drawing.Color.Black
        img351.Location = New System.Drawing.Point(0, 0)
        img351.magnification = -1
        ' Row 35, column 1 ends up with subNo 177 at (485, 433).
        img351.Name = "img351"
        img351.origin = New System.Drawing.Point(0, 0)
        img351.Size = New System.Drawing.Size(32, 32)
        img351.subNo = 0
        img351.TabIndex = 8
        img351.throughDisp = False
        img351.unitNo = -1

        'img352
        img352.BackColor = System.Drawing.Color.Black
        img352.Location = New System.Drawing.Point(0, 0)
        img352.magnification = -1
        ' Row 35, column 2 ends up with subNo 178 at (520, 433).
        img352.Name = "img352"
        img352.origin = New System.Drawing.Point(0, 0)
        img352.Size = New System.Drawing.Size(32, 32)
        img352.subNo = 0
        img352.TabIndex = 8
        img352.throughDisp = False
        img352.unitNo = -1

        'img353
        img353.BackColor = System.Drawing.Color.Black
        img353.Location = New System.Drawing.Point(0, 0)
        img353.magnification = -1
        ' Row 35, column 3 ends up with subNo 179 at (555, 433).
        img353.Name = "img353"
        img353.origin = New System.Drawing.Point(0, 0)
        img353.Size = New System.Drawing.Size(32, 32)
        img353.subNo = 0
        img353.TabIndex = 8
        img353.throughDisp = False
        img353.unitNo = -1

        'img354
        img354.BackColor = System.Drawing.Color.Black
        img354.Location = New System.Drawing.Point(0, 0)
        img354.magnification = -1
        ' Substring(3, 2) reads "35" and Substring(5, 1) reads "4", the largest row and column the
        ' three blocks use.
        img354.Name = "img354"
        img354.origin = New System.Drawing.Point(0, 0)
        img354.Size = New System.Drawing.Size(32, 32)
        img354.subNo = 0
        img354.TabIndex = 8
        img354.throughDisp = False
        img354.unitNo = -1

        ' Every tile must be added to pnlView before the loop below runs, because the loop walks
        ' pnlView.Controls. A tile that is created but never added keeps its placeholder Location,
        ' subNo and unitNo, and it gets no Click handler.
        pnlView.Controls.Add(Me.img000)
        ' Add appends each tile to pnlView.Controls, so the final pass visits the tiles in this
        ' order, row 00 first. Each tile's subNo and Location come only from its Name, so the
        ' visiting order does not change the result. Row 00 will sit at y = 15, from x = 30 to x =
        ' 170.
        pnlView.Controls.Add(Me.img001)
        pnlView.Controls.Add(Me.img002)
        pnlView.Controls.Add(Me.img003)
        pnlView.Controls.Add(Me.img004)

        ' Row 01 joins the panel. Its tiles will sit at y = 53, 38 pixels below row 00.
        pnlView.Controls.Add(Me.img010)
        pnlView.Controls.Add(Me.img011)
        pnlView.Controls.Add(Me.img012)
        pnlView.Controls.Add(Me.img013)
        pnlView.Controls.Add(Me.img014)

        ' Row 02 joins the panel at y = 91.
        pnlView.Controls.Add(Me.img020)
        pnlView.Controls.Add(Me.img021)
        pnlView.Controls.Add(Me.img022)
        pnlView.Controls.Add(Me.img023)
        pnlView.Controls.Add(Me.img024)

        ' Row 03 joins the panel at y = 129.
        pnlView.Controls.Add(Me.img030)
        pnlView.Controls.Add(Me.img031)
        pnlView.Controls.Add(Me.img032)
        pnlView.Controls.Add(Me.img033)
        pnlView.Controls.Add(Me.img034)

        ' Row 04 joins the panel at y = 167.
        pnlView.Controls.Add(Me.img040)
        pnlView.Controls.Add(Me.img041)
        pnlView.Controls.Add(Me.img042)
        pnlView.Controls.Add(Me.img043)
        pnlView.Controls.Add(Me.img044)

        ' Row 05 joins the panel at y = 205.
        pnlView.Controls.Add(Me.img050)
        pnlView.Controls.Add(Me.img051)
        pnlView.Controls.Add(Me.img052)
        pnlView.Controls.Add(Me.img053)
        pnlView.Controls.Add(Me.img054)

        ' Row 06 joins the panel at y = 243.
        pnlView.Controls.Add(Me.img060)
        pnlView.Controls.Add(Me.img061)
        pnlView.Controls.Add(Me.img062)
        pnlView.Controls.Add(Me.img063)
        pnlView.Controls.Add(Me.img064)

        ' Row 07 joins the panel at y = 281.
        pnlView.Controls.Add(Me.img070)
        pnlView.Controls.Add(Me.img071)
        pnlView.Controls.Add(Me.img072)
        pnlView.Controls.Add(Me.img073)
        pnlView.Controls.Add(Me.img074)

        ' Row 08 joins the panel at y = 319.
        pnlView.Controls.Add(Me.img080)
        pnlView.Controls.Add(Me.img081)
        pnlView.Controls.Add(Me.img082)
        pnlView.Controls.Add(Me.img083)
        pnlView.Controls.Add(Me.img084)

        ' Row 09 joins the panel at y = 357.
        pnlView.Controls.Add(Me.img090)
        pnlView.Controls.Add(Me.img091)
        pnlView.Controls.Add(Me.img092)
        pnlView.Controls.Add(Me.img093)
        pnlView.Controls.Add(Me.img094)

        ' Row 10 joins the panel at y = 395.
        pnlView.Controls.Add(Me.img100)
        pnlView.Controls.Add(Me.img101)
        pnlView.Controls.Add(Me.img102)
        pnlView.Controls.Add(Me.img103)
        pnlView.Controls.Add(Me.img104)

        ' Row 11 joins the panel at y = 433, the lowest line of the left block. Its tiles end at y
        ' = 465.
        pnlView.Controls.Add(Me.img110)
        pnlView.Controls.Add(Me.img111)
        pnlView.Controls.Add(Me.img112)
        pnlView.Controls.Add(Me.img113)
        pnlView.Controls.Add(Me.img114)

        ' Row 12 starts the middle block at y = 15, from x = 240 to x = 380.
        pnlView.Controls.Add(Me.img120)
        pnlView.Controls.Add(Me.img121)
        pnlView.Controls.Add(Me.img122)
        pnlView.Controls.Add(Me.img123)
        pnlView.Controls.Add(Me.img124)

        ' Row 13 joins the middle block at y = 53.
        pnlView.Controls.Add(Me.img130)
        pnlView.Controls.Add(Me.img131)
        pnlView.Controls.Add(Me.img132)
        pnlView.Controls.Add(Me.img133)
        pnlView.Controls.Add(Me.img134)

        ' Row 14 joins the middle block at y = 91.
        pnlView.Controls.Add(Me.img140)
        pnlView.Controls.Add(Me.img141)
        pnlView.Controls.Add(Me.img142)
        pnlView.Controls.Add(Me.img143)
        pnlView.Controls.Add(Me.img144)

        ' Row 15 joins the middle block at y = 129.
        pnlView.Controls.Add(Me.img150)
        pnlView.Controls.Add(Me.img151)
        pnlView.Controls.Add(Me.img152)
        pnlView.Controls.Add(Me.img153)
        pnlView.Controls.Add(Me.img154)


        ' Row 16 joins the middle block at y = 167.
        pnlView.Controls.Add(Me.img160)
        pnlView.Controls.Add(Me.img161)
        pnlView.Controls.Add(Me.img162)
        pnlView.Controls.Add(Me.img163)
        pnlView.Controls.Add(Me.img164)

        ' Row 17 joins the middle block at y = 205.
        pnlView.Controls.Add(Me.img170)
        pnlView.Controls.Add(Me.img171)
        pnlView.Controls.Add(Me.img172)
        pnlView.Controls.Add(Me.img173)
        pnlView.Controls.Add(Me.img174)

        ' Row 18 joins the middle block at y = 243.
        pnlView.Controls.Add(Me.img180)
        pnlView.Controls.Add(Me.img181)
        pnlView.Controls.Add(Me.img182)
        pnlView.Controls.Add(Me.img183)
        pnlView.Controls.Add(Me.img184)

        ' Row 19 joins the middle block at y = 281.
        pnlView.Controls.Add(Me.img190)
        pnlView.Controls.Add(Me.img191)
        pnlView.Controls.Add(Me.img192)
        pnlView.Controls.Add(Me.img193)
        pnlView.Controls.Add(Me.img194)


        ' Row 20 joins the middle block at y = 319.
        pnlView.Controls.Add(Me.img200)
        pnlView.Controls.Add(Me.img201)
        pnlView.Controls.Add(Me.img202)
        pnlView.Controls.Add(Me.img203)
        pnlView.Controls.Add(Me.img204)

        ' Row 21 joins the middle block at y = 357.
        pnlView.Controls.Add(Me.img210)
        pnlView.Controls.Add(Me.img211)
        pnlView.Controls.Add(Me.img212)
        pnlView.Controls.Add(Me.img213)
        pnlView.Controls.Add(Me.img214)

        ' Row 22 joins the middle block at y = 395.
        pnlView.Controls.Add(Me.img220)
        pnlView.Controls.Add(Me.img221)
        pnlView.Controls.Add(Me.img222)
        pnlView.Controls.Add(Me.img223)
        pnlView.Controls.Add(Me.img224)

        ' Row 23 ends the middle block at y = 433.
        pnlView.Controls.Add(Me.img230)
        pnlView.Controls.Add(Me.img231)
        pnlView.Controls.Add(Me.img232)
        pnlView.Controls.Add(Me.img233)
        pnlView.Controls.Add(Me.img234)

        ' Row 24 starts the right block at y = 15, from x = 450 to x = 590.
        pnlView.Controls.Add(Me.img240)
        pnlView.Controls.Add(Me.img241)
        pnlView.Controls.Add(Me.img242)
        pnlView.Controls.Add(Me.img243)
        pnlView.Controls.Add(Me.img244)

        ' Row 25 joins the right block at y = 53.
        pnlView.Controls.Add(Me.img250)
        pnlView.Controls.Add(Me.img251)
        pnlView.Controls.Add(Me.img252)
        pnlView.Controls.Add(Me.img253)
        pnlView.Controls.Add(Me.img254)


        ' Row 26 joins the right block at y = 91.
        pnlView.Controls.Add(Me.img260)
        pnlView.Controls.Add(Me.img261)
        pnlView.Controls.Add(Me.img262)
        pnlView.Controls.Add(Me.img263)
        pnlView.Controls.Add(Me.img264)

        ' Row 27 joins the right block at y = 129.
        pnlView.Controls.Add(Me.img270)
        pnlView.Controls.Add(Me.img271)
        pnlView.Controls.Add(Me.img272)
        pnlView.Controls.Add(Me.img273)
        pnlView.Controls.Add(Me.img274)

        ' Row 28 joins the right block at y = 167.
        pnlView.Controls.Add(Me.img280)
        pnlView.Controls.Add(Me.img281)
        pnlView.Controls.Add(Me.img282)
        pnlView.Controls.Add(Me.img283)
        pnlView.Controls.Add(Me.img284)

        ' Row 29 joins the right block at y = 205.
        pnlView.Controls.Add(Me.img290)
        pnlView.Controls.Add(Me.img291)
        pnlView.Controls.Add(Me.img292)
        pnlView.Controls.Add(Me.img293)
        pnlView.Controls.Add(Me.img294)


        ' Row 30 joins the right block at y = 243.
        pnlView.Controls.Add(Me.img300)
        pnlView.Controls.Add(Me.img301)
        pnlView.Controls.Add(Me.img302)
        pnlView.Controls.Add(Me.img303)
        pnlView.Controls.Add(Me.img304)

        ' Row 31 joins the right block at y = 281.
        pnlView.Controls.Add(Me.img310)
        pnlView.Controls.Add(Me.img311)
        pnlView.Controls.Add(Me.img312)
        pnlView.Controls.Add(Me.img313)
        pnlView.Controls.Add(Me.img314)

        ' Row 32 joins the right block at y = 319.
        pnlView.Controls.Add(Me.img320)
        pnlView.Controls.Add(Me.img321)
        pnlView.Controls.Add(Me.img322)
        pnlView.Controls.Add(Me.img323)
        pnlView.Controls.Add(Me.img324)

        ' Row 33 joins the right block at y = 357.
        pnlView.Controls.Add(Me.img330)
        pnlView.Controls.Add(Me.img331)
        pnlView.Controls.Add(Me.img332)
        pnlView.Controls.Add(Me.img333)
        pnlView.Controls.Add(Me.img334)

        ' Row 34 joins the right block at y = 395.
        pnlView.Controls.Add(Me.img340)
        pnlView.Controls.Add(Me.img341)
        pnlView.Controls.Add(Me.img342)
        pnlView.Controls.Add(Me.img343)
        pnlView.Controls.Add(Me.img344)

        ' Row 35 is added last. At y = 433 it shares the bottom line with rows 11 and 23, and once
        ' it is added all 180 tiles are in pnlView before the loop starts.
        pnlView.Controls.Add(Me.img350)
        pnlView.Controls.Add(Me.img351)
        pnlView.Controls.Add(Me.img352)
        pnlView.Controls.Add(Me.img353)
        pnlView.Controls.Add(Me.img354)

        ' This single pass over pnlView sets unitNo, subNo and Location and attaches
        ' imgView_Click. Every control in pnlView is visited, including any that this method did
        ' not add.
        For Each ctl As System.Windows.Forms.Control In pnlView.Controls
            ' Every control in pnlView needs a Name of at least three characters, because
            ' Substring(0, 3) throws on anything shorter.
            If ctl.Name.Substring(0, 3) = "img" Then
                ' Every control whose Name starts with "img" must be an ImageWindowS, or CType
                ' throws.
                Dim win As ImageWindowS = CType(ctl, ImageWindowS)

                ' win refers to the same object as ctl, so the properties set below change the
                ' tile already placed in pnlView.
                If win IsNot Nothing Then
                    ' Characters 4 and 5 of the Name hold the row, from 0 to 35. For "img123" this
                    ' gives 12.
                    Dim row As Integer = CInt(win.Name.Substring(3, 2))
                    ' Character 6 holds the column, from 0 to 4. For "img123" this gives 3.
                    Dim column As Integer = CInt(win.Name.Substring(5, 1))

                    'UnitNo SubNo
                    win.unitNo = unitNo
                    ' Tiles are numbered row by row across all 36 rows, five per row, starting at
                    ' 1. For example, img000 gives 1, img123 gives 12 * 5 + 3 + 1 = 64, and img354
                    ' gives 35 * 5 + 4 + 1 = 180.
                    win.subNo = row * 5 + column + 1

                    ' The 36 rows are split into three side-by-side blocks of 12 rows each. Each
                    ' block moves 210 pixels to the right and shifts up by 12 rows (456 = 38 * 12
                    ' pixels), so every block starts again at y = 15. The last column of one block
                    ' ends at x = 202 + the block's offset, and the next block starts 38 pixels
                    ' later.
                    If row < 12 Then
                        ' This is the left block. For img000, 35 * 0 + 30 = 30 and 38 * 0 + 15 =
                        ' 15, giving (30, 15). For img114, 35 * 4 + 30 = 170 and 38 * 11 + 15 =
                        ' 433, giving (170, 433).
                        win.Location = New System.Drawing.Point(35 * column + 30, 38 * row + 15)
                    ElseIf row < 24 Then
                        ' This is the middle block. For img123, 35 * 3 + 30 + 210 = 345 and 38 *
                        ' 12 + 15 - 456 = 15, giving (345, 15).
                        win.Location = New System.Drawing.Point(35 * column + 30 + 210, 38 * row + 15 - 456)
                    Else
                        ' This is the right block, shifted by 420 pixels and by 24 rows (912 = 38
                        ' * 24). For img354, 35 * 4 + 30 + 420 = 590 and 38 * 35 + 15 - 912 = 433,
                        ' giving (590, 433). The grid therefore reaches x = 622 and y = 465 once
                        ' the 32-pixel tile size is added.
                        win.Location = New System.Drawing.Point(35 * column + 30 + 420, 38 * row + 15 - 912)
                    End If

                    'Click
                    AddHandler win.Click, AddressOf imgView_Click
                End If
            End If
        Next
    End Sub

End Class
