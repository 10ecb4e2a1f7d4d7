''' <summary>
''' Returns ascending lists of page numbers, one list per read or write pass. Each call builds a
''' fresh array, so callers may change their copy. Three of the lists are fixed tables that nest
''' inside each other: the read table holds 0, 6, 8, 10, 11, 20 to 35, 40, 41 and 100 to 299; the
''' half-write table is the same without 8; and the no-users table is the half-write table cut off
''' before 100. The full-write list is generated from ClassEeprom.PageCount instead, dropping 41
''' when present and dropping 8 unless admin mode is requested. The module keeps no shared state, so
''' the functions can be called in any order.
''' </summary>
Public Module PagesIndex
    Public Function ReadEepromPages() As Integer()
        ' Upper bound 222 gives 223 slots: five single pages (0, 6, 8, 10, 11), 16 for 20 to 35,
        ' two for 40 and 41, and 200 for 100 to 299. Adding or removing a page means changing this
        ' bound too; otherwise a slot is left at the Integer default of 0 or an index goes out of
        ' range.
        Dim arr(222) As Integer
        arr(0) = 0
        arr(1) = 6
        arr(2) = 8
        arr(3) = 10
        arr(4) = 11
        ' Indices 5 to 20 hold the consecutive run 20 to 35.
        arr(5) = 20
        arr(6) = 21
        arr(7) = 22
        arr(8) = 23
        arr(9) = 24
        arr(10) = 25
        arr(11) = 26
        arr(12) = 27
        arr(13) = 28
        arr(14) = 29
        arr(15) = 30
        arr(16) = 31
        arr(17) = 32
        arr(18) = 33
        arr(19) = 34
        arr(20) = 35
        arr(21) = 40
        ' After 35 the table skips to 40 and 41, then jumps to 100 at the next index.
        arr(22) = 41
        ' From here each value is its index plus 77, so index 23 holds 100 and the last index,
        ' 222, holds 299.
        arr(23) = 100
        arr(24) = 101
        arr(25) = 102
        arr(26) = 103
        arr(27) = 104
        arr(28) = 105
        arr(29) = 106
        arr(30) = 107
        arr(31) = 108
        arr(32) = 109
        arr(33) = 110
        arr(34) = 111
        arr(35) = 112
        arr(36) = 113
        arr(37) = 114
        arr(38) = 115
        arr(39) = 116
        arr(40) = 117
        arr(41) = 118
        arr(42) = 119
        arr(43) = 120
        arr(44) = 121
        arr(45) = 122
        arr(46) = 123
        arr(47) = 124
        arr(48) = 125
        arr(49) = 126
        arr(50) = 127
        arr(51) = 128
        arr(52) = 129
        arr(53) = 130
        arr(54) = 131
        arr(55) = 132
        arr(56) = 133
        arr(57) = 134
        arr(58) = 135
        arr(59) = 136
        arr(60) = 137
        arr(61) = 138
        arr(62) = 139
        arr(63) = 140
        arr(64) = 141
        arr(65) = 142
        arr(66) = 143
        arr(67) = 144
        arr(68) = 145
        arr(69) = 146
        arr(70) = 147
        arr(71) = 148
        arr(72) = 149
        arr(73) = 150
        arr(74) = 151
        arr(75) = 152
        arr(76) = 153
        arr(77) = 154
        arr(78) = 155
        arr(79) = 156
        arr(80) = 157
        arr(81) = 158
        arr(82) = 159
        arr(83) = 160
        arr(84) = 161
        arr(85) = 162
        arr(86) = 163
        arr(87) = 164
        arr(88) = 165
        arr(89) = 166
        arr(90) = 167
        arr(91) = 168
        arr(92) = 169
        arr(93) = 170
        arr(94) = 171
        arr(95) = 172
        arr(96) = 173
        arr(97) = 174
        arr(98) = 175
        arr(99) = 176
        arr(100) = 177
        arr(101) = 178
        arr(102) = 179
        arr(103) = 180
        arr(104) = 181
        arr(105) = 182
        arr(106) = 183
        arr(107) = 184
        arr(108) = 185
        arr(109) = 186
        arr(110) = 187
        arr(111) = 188
        arr(112) = 189
        arr(113) = 190
        arr(114) = 191
        arr(115) = 192
        arr(116) = 193
        arr(117) = 194
        arr(118) = 195
        arr(119) = 196
        arr(120) = 197
        arr(121) = 198
        arr(122) = 199
        arr(123) = 200
        arr(124) = 201
        arr(125) = 202
        arr(126) = 203
        arr(127) = 204
        arr(128) = 205
        arr(129) = 206
        arr(130) = 207
        arr(131) = 208
        arr(132) = 209
        arr(133) = 210
        arr(134) = 211
        arr(135) = 212
        arr(136) = 213
        arr(137) = 214
        arr(138) = 215
        arr(139) = 216
        arr(140) = 217
        arr(141) = 218
        arr(142) = 219
        arr(143) = 220
        arr(144) = 221
        arr(145) = 222
        arr(146) = 223
        arr(147) = 224
        arr(148) = 225
        arr(149) = 226
        arr(150) = 227
        arr(151) = 228
        arr(152) = 229
        arr(153) = 230
        arr(154) = 231
        arr(155) = 232
        arr(156) = 233
        arr(157) = 234
        arr(158) = 235
        arr(159) = 236
        arr(160) = 237
        arr(161) = 238
        arr(162) = 239
        arr(163) = 240
        arr(164) = 241
        arr(165) = 242
        arr(166) = 243
        arr(167) = 244
        arr(168) = 245
        arr(169) = 246
        arr(170) = 247
        arr(171) = 248
        arr(172) = 249
        arr(173) = 250
        arr(174) = 251
        arr(175) = 252
        arr(176) = 253
        arr(177) = 254
        arr(178) = 255
        arr(179) = 256
        arr(180) = 257
        arr(181) = 258
        arr(182) = 259
        arr(183) = 260
        arr(184) = 261
        arr(185) = 262
        arr(186) = 263
        arr(187) = 264
        arr(188) = 265
        arr(189) = 266
        arr(190) = 267
        arr(191) = 268
        arr(192) = 269
        arr(193) = 270
        arr(194) = 271
        arr(195) = 272
        arr(196) = 273
        arr(197) = 274
        arr(198) = 275
        arr(199) = 276
        arr(200) = 277
        arr(201) = 278
        arr(202) = 279
        arr(203) = 280
        arr(204) = 281
        arr(205) = 282
        arr(206) = 283
        arr(207) = 284
        arr(208) = 285
        arr(209) = 286
        arr(210) = 287
        arr(211) = 288
        arr(212) = 289
        arr(213) = 290
        arr(214) = 291
        arr(215) = 292
        arr(216) = 293
        arr(217) = 294
        arr(218) = 295
        arr(219) = 296
        arr(220) = 297
        arr(221) = 298
        arr(222) = 299

        ' Assigning to the function name sets the implicit result variable; the Return below hands
        ' back that same array reference.
        ReadEepromPages = arr

        Return ReadEepromPages
    End Function
    ''' <summary>
    ''' Same table as ReadEepromPages with page 8 left out, so every entry after 6 sits one index
    ''' earlier than in the read table.
    ''' </summary>
    Public Function WriteHalfEepromPages() As Integer()
        ' Bound 221 gives 222 slots, one fewer than the read table because page 8 is absent.
        Dim arr(221) As Integer
        arr(0) = 0
        arr(1) = 6
        arr(2) = 10
        arr(3) = 11
        arr(4) = 20
        arr(5) = 21
        arr(6) = 22
        arr(7) = 23
        arr(8) = 24
        arr(9) = 25
        arr(10) = 26
        arr(11) = 27
        arr(12) = 28
        arr(13) = 29
        arr(14) = 30
        arr(15) = 31
        arr(16) = 32
        arr(17) = 33
        arr(18) = 34
        arr(19) = 35
        arr(20) = 40
        arr(21) = 41
        ' Here each value is its index plus 78: index 22 holds 100 and index 221 holds 299.
        arr(22) = 100
        arr(23) = 101
        arr(24) = 102
        arr(25) = 103
        arr(26) = 104
        arr(27) = 105
        arr(28) = 106
        arr(29) = 107
        arr(30) = 108
        arr(31) = 109
        arr(32) = 110
        arr(33) = 111
        arr(34) = 112
        arr(35) = 113
        arr(36) = 114
        arr(37) = 115
        arr(38) = 116
        arr(39) = 117
        arr(40) = 118
        arr(41) = 119
        arr(42) = 120
        arr(43) = 121
        arr(44) = 122
        arr(45) = 123
        arr(46) = 124
        arr(47) = 125
        arr(48) = 126
        arr(49) = 127
        arr(50) = 128
        arr(51) = 129
        arr(52) = 130
        arr(53) = 131
        arr(54) = 132
        arr(55) = 133
        arr(56) = 134
        arr(57) = 135
        arr(58) = 136
        arr(59) = 137
        arr(60) = 138
        arr(61) = 139
        arr(62) = 140
        arr(63) = 141
        arr(64) = 142
        arr(65) = 143
        arr(66) = 144
        arr(67) = 145
        arr(68) = 146
        arr(69) = 147
        arr(70) = 148
        arr(71) = 149
        arr(72) = 150
        arr(73) = 151
        arr(74) = 152
        arr(75) = 153
        arr(76) = 154
        arr(77) = 155
        arr(78) = 156
        arr(79) = 157
        arr(80) = 158
        arr(81) = 159
        arr(82) = 160
        arr(83) = 161
        arr(84) = 162
        arr(85) = 163
        arr(86) = 164
        arr(87) = 165
        arr(88) = 166
        arr(89) = 167
        arr(90) = 168
        arr(91) = 169
        arr(92) = 170
        arr(93) = 171
        arr(94) = 172
        arr(95) = 173
        arr(96) = 174
        arr(97) = 175
        arr(98) = 176
        arr(99) = 177
        arr(100) = 178
        arr(101) = 179
        arr(102) = 180
        arr(103) = 181
        arr(104) = 182
        arr(105) = 183
        arr(106) = 184
        arr(107) = 185
        arr(108) = 186
        arr(109) = 187
        arr(110) = 188
        arr(111) = 189
        arr(112) = 190
        arr(113) = 191
        arr(114) = 192
        arr(115) = 193
        arr(116) = 194
        arr(117) = 195
        arr(118) = 196
        arr(119) = 197
        arr(120) = 198
        arr(121) = 199
        arr(122) = 200
        arr(123) = 201
        arr(124) = 202
        arr(125) = 203
        arr(126) = 204
        arr(127) = 205
        arr(128) = 206
        arr(129) = 207
        arr(130) = 208
        arr(131) = 209
        arr(132) = 210
        arr(133) = 211
        arr(134) = 212
        arr(135) = 213
        arr(136) = 214
        arr(137) = 215
        arr(138) = 216
        arr(139) = 217
        arr(140) = 218
        arr(141) = 219
        arr(142) = 220
        arr(143) = 221
        arr(144) = 222
        arr(145) = 223
        arr(146) = 224
        arr(147) = 225
        arr(148) = 226
        arr(149) = 227
        arr(150) = 228
        arr(151) = 229
        arr(152) = 230
        arr(153) = 231
        arr(154) = 232
        arr(155) = 233
        arr(156) = 234
        arr(157) = 235
        arr(158) = 236
        arr(159) = 237
        arr(160) = 238
        arr(161) = 239
        arr(162) = 240
        arr(163) = 241
        arr(164) = 242
        arr(165) = 243
        arr(166) = 244
        arr(167) = 245
        arr(168) = 246
        arr(169) = 247
        arr(170) = 248
        arr(171) = 249
        arr(172) = 250
        arr(173) = 251
        arr(174) = 252
        arr(175) = 253
        arr(176) = 254
        arr(177) = 255
        arr(178) = 256
        arr(179) = 257
        arr(180) = 258
        arr(181) = 259
        arr(182) = 260
        arr(183) = 261
        arr(184) = 262
        arr(185) = 263
        arr(186) = 264
        arr(187) = 265
        arr(188) = 266
        arr(189) = 267
        arr(190) = 268
        arr(191) = 269
        arr(192) = 270
        arr(193) = 271
        arr(194) = 272
        arr(195) = 273
        arr(196) = 274
        arr(197) = 275
        arr(198) = 276
        arr(199) = 277
        arr(200) = 278
        arr(201) = 279
        arr(202) = 280
        arr(203) = 281
        arr(204) = 282
        arr(205) = 283
        arr(206) = 284
        arr(207) = 285
        arr(208) = 286
        arr(209) = 287
        arr(210) = 288
        arr(211) = 289
        arr(212) = 290
        arr(213) = 291
        arr(214) = 292
        arr(215) = 293
        arr(216) = 294
        arr(217) = 295
        arr(218) = 296
        arr(219) = 297
        arr(220) = 298
        arr(221) = 299

        WriteHalfEepromPages = arr

        Return WriteHalfEepromPages
    End Function
    ''' <summary>
    ''' Leading part of the WriteHalfEepromPages table, stopping at 41, so it contains no page of
    ''' 100 or above.
    ''' </summary>
    Public Function WriteNoUsersEepromPages() As Integer()
        ' Bound 21 gives 22 slots: 0, 6, 10, 11, the 16 pages 20 to 35, then 40 and 41.
        Dim arr(21) As Integer
        arr(0) = 0
        arr(1) = 6
        arr(2) = 10
        arr(3) = 11
        arr(4) = 20
        arr(5) = 21
        arr(6) = 22
        arr(7) = 23
        arr(8) = 24
        arr(9) = 25
        arr(10) = 26
        arr(11) = 27
        arr(12) = 28
        arr(13) = 29
        arr(14) = 30
        arr(15) = 31
        arr(16) = 32
        arr(17) = 33
        arr(18) = 34
        arr(19) = 35
        arr(20) = 40
        arr(21) = 41
        ' The array is allocated inside the call, so every call returns a new one and a caller's
        ' changes never reach later calls.
        WriteNoUsersEepromPages = arr

        Return WriteNoUsersEepromPages
    End Function

    ''' <summary>
    ''' Builds the list from ClassEeprom.PageCount rather than a fixed table, so its length follows
    ''' that value. With AdminMode left at False, page 8 is also dropped, matching the three
    ''' table-based lists, which also leave out 8.
    ''' </summary>
    Public Function WriteFullEepromPages(Optional ByVal AdminMode As Boolean = False) As Integer()
        ' A List is used so pages can be taken out by value and by position before the fixed-size
        ' array is produced.
        Dim lList As New List(Of Integer)
        ' Fills 0 to PageCount - 1 in ascending order, so before any removal each value equals its
        ' index; a PageCount of 0 or less leaves the list empty.
        For i = 0 To ClassEeprom.PageCount - 1
            lList.Add(i)
        Next
        ' Remove deletes by value and just returns False when 41 is absent, for example when
        ' PageCount is 41 or less, so no error arises here. Unlike the three tables above, which
        ' all contain 41, this list never keeps it.
        lList.Remove(41)
        ' When AdminMode is True, page 8 stays in the result; for example, a PageCount of 300
        ' gives 299 pages in admin mode and 298 otherwise.
        If Not AdminMode Then
            ' RemoveAt works by index. The only earlier removal was 41, which lies above index 8,
            ' so index 8 still holds page 8. With a PageCount of 8 or less there is no index 8 and
            ' RemoveAt throws ArgumentOutOfRangeException, so non-admin callers need a PageCount
            ' above 8.
            lList.RemoveAt(8)
        End If
        ' ToArray copies the list into a new array, so the result is detached from the list and
        ' from other calls.
        Return lList.ToArray
    End Function
End Module
