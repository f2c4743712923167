' Looks up a routed UI command by name among NavigationCommands, ApplicationCommands,
' ComponentCommands, EditingCommands and MediaCommands, in that order. Lp7 runs as a Do loop that
' dispatches on an integer state; every block sets the next state and continues, and only state
' 616 leaves for the TryCast. A class's group runs when ownerType is that class, or when ownerType
' is Nothing and no earlier group left a RoutedUICommand in command. Within a group, the NameHash
' value is narrowed by range tests to one exact hash, then the name itself is compared. Some
' branch targets are computed from two shared byte arrays.
Imports System.Windows.Input

Namespace m9X
    Partial Public NotInheritable Class Jp9
        Inherits System.ComponentModel.TypeConverter

        ''' <summary>
        ''' Returns the command whose name matches commandName in the group chosen by ownerType, or
        ''' Nothing. If ownerType is not Nothing and is none of the five classes, every group test
        ''' fails and the result is Nothing. If ownerType is Nothing, the groups are tried in their
        ''' fixed order, and the first one that leaves a RoutedUICommand in command makes the later
        ''' groups skip. A Nothing or empty commandName hashes to 2166136261, which equals no leaf
        ''' hash in any group, so it also yields Nothing.
        ''' </summary>
        Friend Shared Function Lp7(ByVal commandName As String, ByVal ownerType As Type) As RoutedUICommand
            ' Holds the candidate found so far. It is cleared at setup and otherwise written only
            ' in leaf blocks, after a name comparison has succeeded.
            Dim command As RoutedCommand = Nothing
            ' True only when ownerType is Nothing. It lets a group run without an owner match, as
            ' long as command does not yet hold a RoutedUICommand.
            Dim searchAll As Boolean
            ' The navigation group's copy of NameHash(commandName). Each group computes its own
            ' copy (hash1 to hash5) when it starts, so no group depends on an earlier one having
            ' run.
            Dim hash1 As UInteger
            ' Each condX flag stores one branch decision. It is written in one block and read
            ' either in the same block or in the block that the next state selects.
            Dim condO, condR, condV, condY, condAd, condAg, condAk, condAn As Boolean
            Dim hash2 As UInteger
            ' Flags for the application group's name comparisons; each is read one pass after it
            ' is set.
            Dim condAv, condAz, condBa, condBf, condBg, condBk, condBl, condBr, condBs, condBw, condBx, condCc, condCd, condCh, condCi As Boolean
            Dim hash3 As UInteger
            ' Flags for the component group's name comparisons.
            Dim condCr, condCs, condCw, condCx, condDc, condDd, condDh, condDk, condDq, condDr, condDv, condDy, condEd, condEe, condEi, condEl As Boolean
            Dim hash4 As UInteger
            ' Flags for the editing group's name comparisons.
            Dim condEv, condEw, condFa, condFd, condFi, condFj, condFn, condFq, condFw, condFx, condGb, condGe, condGj, condGm, condGq, condGt, condHa, condHb, condHf, condHi, condHn, condHo, condHs, condHv, condIb, condIc, condIg, condIj, condIo, condIr, condIv, condIy As Boolean
            Dim hash5 As UInteger
            ' Flags for the media group, where range results are also stored first and tested a
            ' pass later.
            Dim condJb, condJc, condJd, condJe, condJf, condJh, condJi, condJj, condJk, condJm, condJn, condJo, condJp, condJq, condJs, condJt, condJu, condJv, condJx, condJy, condJz, condKa, condKb, condKc, condKe, condKf, condKg, condKh, condKj, condKk, condKl, condKm, condKn, condKp, condKq, condKr, condKs, condKu, condKv As Boolean
            ' Flags for owner checks, range tests and exact-hash tests across all groups, plus the
            ' comparisons that are tested in the block where they are computed.
            Dim condG, condH, condJ, condK, condL, condM, condN, condP, condQ, condS, condT, condU, condW, condX, condZ, condAa, condAb, condAc, condAe, condAf, condAh, condAi, condAj, condAl, condAm, condAo, condAq, condAr, condAs, condAt, condAu, condAw, condAx, condAy, condBb, condBc, condBd, condBe, condBh, condBi, condBj, condBm, condBn, condBo, condBp, condBq, condBt, condBu, condBv, condBy, condBz, condCa, condCb, condCe, condCf, condCg, condCj, condCl, condCm, condCn, condCo, condCp, condCq, condCt, condCu, condCv, condCy, condCz, condDa, condDb, condDe, condDf, condDg, condDi, condDj, condDl, condDm, condDn, condDo, condDp, condDs, condDt, condDu, condDw, condDx, condDz, condEa, condEb, condEc, condEf, condEg, condEh, condEj, condEk, condEm, condEo, condEp, condEq, condEr, condEs, condEt, condEu, condEx, condEy, condEz, condFb, condFc, condFe, condFf, condFg, condFh, condFk, condFl, condFm, condFo, condFp, condFr, condFs, condFt, condFu, condFv, condFy, condFz, condGa, condGc, condGd, condGf, condGg, condGh, condGi, condGk, condGl, condGn, condGo, condGp, condGr, condGs, condGu, condGv, condGw, condGx, condGy, condGz, condHc, condHd, condHe, condHg, condHh, condHj, condHk, condHl, condHm, condHp, condHq, condHr, condHt, condHu, condHw, condHx, condHy, condHz, condIa, condId, condIe, condIf, condIh, condIi, condIk, condIl, condIm, condIn, condIp, condIq, condIs, condIt, condIu, condIw, condIx, condIz, condJg, condJl, condJr, condJw, condKd, condKi, condKo, condKt As Boolean
            ' Selects the block to run on each pass. Blocks end only by writing state and
            ' continuing, or, for state 616, by jumping past Loop to the return.
            Dim state As Integer
            ' Refers to the shared array Za2.Sq4.y. Several branch targets are a byte from it
            ' plus, minus or times a constant, so the route through those branches depends on that
            ' array's contents.
            Dim stateTableA As Byte() = Za2.Sq4.y
            ' Refers to m8CD.Di5x.q and is used the same way for other branch targets. An
            ' application-group block also writes element 124 of m8CD.Di5x.q.
            Dim stateTableB As Byte() = m8CD.Di5x.q
            ' Case 162 has no jump, so the first pass drops below the Select into the setup block.
            state = 162
            ' Every pass re-enters the Select. Each case maps one state number to one label, and
            ' three labels have two numbers: 208 and 228 both reach L1036, 461 and 786 reach
            ' L1203, 294 and 743 reach L1575.
            Do
                ' A state with no case, such as a negative value or one above 849, skips every
                ' jump and runs the setup again, which clears command and searchAll before the
                ' group tests repeat.
                Select Case state
                    Case 0 : GoTo L310
                    Case 1 : GoTo L1240
                    Case 2 : GoTo L1454
                    Case 3 : GoTo L299
                    Case 4 : GoTo L916
                    Case 5 : GoTo L505
                    Case 6 : GoTo L780
                    Case 7 : GoTo L229
                    Case 8 : GoTo L787
                    Case 9 : GoTo L1045
                    Case 10 : GoTo L1347
                    Case 11 : GoTo L708
                    Case 12 : GoTo L541
                    Case 13 : GoTo L1540
                    Case 14 : GoTo L576
                    Case 15 : GoTo L748
                    Case 16 : GoTo L900
                    Case 17 : GoTo L945
                    Case 18 : GoTo L809
                    Case 19 : GoTo L1513
                    Case 20 : GoTo L683
                    Case 21 : GoTo L483
                    Case 22 : GoTo L1164
                    Case 23 : GoTo L1209
                    Case 24 : GoTo L309
                    Case 25 : GoTo L396
                    Case 26 : GoTo L1483
                    Case 27 : GoTo L951
                    Case 28 : GoTo L751
                    Case 29 : GoTo L662
                    Case 30 : GoTo L583
                    Case 31 : GoTo L816
                    Case 32 : GoTo L842
                    Case 33 : GoTo L1414
                    Case 34 : GoTo L515
                    Case 35 : GoTo L1199
                    Case 36 : GoTo L1340
                    Case 37 : GoTo L424
                    Case 38 : GoTo L859
                    Case 39 : GoTo L922
                    Case 40 : GoTo L282
                    Case 41 : GoTo L1645
                    Case 42 : GoTo L441
                    Case 43 : GoTo L744
                    Case 44 : GoTo L608
                    Case 45 : GoTo L955
                    Case 46 : GoTo L1084
                    Case 47 : GoTo L257
                    Case 48 : GoTo L312
                    Case 49 : GoTo L1305
                    Case 50 : GoTo L1251
                    Case 51 : GoTo L1115
                    Case 52 : GoTo L647
                    Case 53 : GoTo L239
                    Case 54 : GoTo L846
                    Case 55 : GoTo L1465
                    Case 56 : GoTo L564
                    Case 57 : GoTo L469
                    Case 58 : GoTo L1570
                    Case 59 : GoTo L681
                    Case 60 : GoTo L187
                    Case 61 : GoTo L163
                    Case 62 : GoTo L258
                    Case 63 : GoTo L1108
                    Case 64 : GoTo L43
                    Case 65 : GoTo L85
                    Case 66 : GoTo L1600
                    Case 67 : GoTo L277
                    Case 68 : GoTo L1158
                    Case 69 : GoTo L1184
                    Case 70 : GoTo L329
                    Case 71 : GoTo L770
                    Case 72 : GoTo L1079
                    Case 73 : GoTo L169
                    Case 74 : GoTo L913
                    Case 75 : GoTo L835
                    Case 76 : GoTo L1190
                    Case 77 : GoTo L1173
                    Case 78 : GoTo L775
                    Case 79 : GoTo L1427
                    Case 80 : GoTo L930
                    Case 81 : GoTo L1377
                    Case 82 : GoTo L1639
                    Case 83 : GoTo L463
                    Case 84 : GoTo L788
                    Case 85 : GoTo L1593
                    Case 86 : GoTo L1281
                    Case 87 : GoTo L869
                    Case 88 : GoTo L1098
                    Case 89 : GoTo L1603
                    Case 90 : GoTo L1322
                    Case 91 : GoTo L1191
                    Case 92 : GoTo L351
                    Case 93 : GoTo L616
                    Case 94 : GoTo L824
                    Case 95 : GoTo L1614
                    Case 96 : GoTo L1274
                    Case 97 : GoTo L116
                    Case 98 : GoTo L1170
                    Case 99 : GoTo L1641
                    Case 100 : GoTo L1378
                    Case 101 : GoTo L1615
                    Case 102 : GoTo L1107
                    Case 103 : GoTo L1185
                    Case 104 : GoTo L1456
                    Case 105 : GoTo L1622
                    Case 106 : GoTo L808
                    Case 107 : GoTo L1464
                    Case 108 : GoTo L827
                    Case 109 : GoTo L716
                    Case 110 : GoTo L741
                    Case 111 : GoTo L183
                    Case 112 : GoTo L894
                    Case 113 : GoTo L1374
                    Case 114 : GoTo L738
                    Case 115 : GoTo L791
                    Case 116 : GoTo L563
                    Case 117 : GoTo L158
                    Case 118 : GoTo L252
                    Case 119 : GoTo L1646
                    Case 120 : GoTo L84
                    Case 121 : GoTo L735
                    Case 122 : GoTo L1366
                    Case 123 : GoTo L224
                    Case 124 : GoTo L504
                    Case 125 : GoTo L1536
                    Case 126 : GoTo L1329
                    Case 127 : GoTo L1239
                    Case 128 : GoTo L1638
                    Case 129 : GoTo L949
                    Case 130 : GoTo L228
                    Case 131 : GoTo L1583
                    Case 132 : GoTo L143
                    Case 133 : GoTo L776
                    Case 134 : GoTo L192
                    Case 135 : GoTo L822
                    Case 136 : GoTo L1608
                    Case 137 : GoTo L73
                    Case 138 : GoTo L1400
                    Case 139 : GoTo L509
                    Case 140 : GoTo L99
                    Case 141 : GoTo L2
                    Case 142 : GoTo L337
                    Case 143 : GoTo L1298
                    Case 144 : GoTo L298
                    Case 145 : GoTo L1507
                    Case 146 : GoTo L1580
                    Case 147 : GoTo L631
                    Case 148 : GoTo L729
                    Case 149 : GoTo L1214
                    Case 150 : GoTo L1514
                    Case 151 : GoTo L540
                    Case 152 : GoTo L510
                    Case 153 : GoTo L1255
                    Case 154 : GoTo L47
                    Case 155 : GoTo L1518
                    Case 156 : GoTo L1552
                    Case 157 : GoTo L1461
                    Case 158 : GoTo L700
                    Case 159 : GoTo L852
                    Case 160 : GoTo L1345
                    Case 161 : GoTo L202
                    Case 162
                    Case 163 : GoTo L223
                    Case 164 : GoTo L669
                    Case 165 : GoTo L1547
                    Case 166 : GoTo L588
                    Case 167 : GoTo L658
                    Case 168 : GoTo L979
                    Case 169 : GoTo L847
                    Case 170 : GoTo L416
                    Case 171 : GoTo L546
                    Case 172 : GoTo L275
                    Case 173 : GoTo L964
                    Case 174 : GoTo L802
                    Case 175 : GoTo L1278
                    Case 176 : GoTo L419
                    Case 177 : GoTo L1217
                    Case 178 : GoTo L1152
                    Case 179 : GoTo L516
                    Case 180 : GoTo L141
                    Case 181 : GoTo L1020
                    Case 182 : GoTo L1156
                    Case 183 : GoTo L1404
                    Case 184 : GoTo L1415
                    Case 185 : GoTo L1610
                    Case 186 : GoTo L881
                    Case 187 : GoTo L1284
                    Case 188 : GoTo L404
                    Case 189 : GoTo L921
                    Case 190 : GoTo L1056
                    Case 191 : GoTo L777
                    Case 192 : GoTo L1123
                    Case 193 : GoTo L1358
                    Case 194 : GoTo L689
                    Case 195 : GoTo L889
                    Case 196 : GoTo L39
                    Case 197 : GoTo L189
                    Case 198 : GoTo L25
                    Case 199 : GoTo L1506
                    Case 200 : GoTo L644
                    Case 201 : GoTo L1451
                    Case 202 : GoTo L198
                    Case 203 : GoTo L437
                    Case 204 : GoTo L1491
                    Case 205 : GoTo L345
                    Case 206 : GoTo L1318
                    Case 207 : GoTo L1626
                    Case 208 : GoTo L1036
                    Case 209 : GoTo L1566
                    Case 210 : GoTo L1137
                    Case 211 : GoTo L1118
                    Case 212 : GoTo L715
                    Case 213 : GoTo L148
                    Case 214 : GoTo L1647
                    Case 215 : GoTo L928
                    Case 216 : GoTo L1014
                    Case 217 : GoTo L1060
                    Case 218 : GoTo L781
                    Case 219 : GoTo L1574
                    Case 220 : GoTo L281
                    Case 221 : GoTo L1162
                    Case 222 : GoTo L1004
                    Case 223 : GoTo L121
                    Case 224 : GoTo L460
                    Case 225 : GoTo L663
                    Case 226 : GoTo L388
                    Case 227 : GoTo L968
                    ' The 1331426785 branch of the editing tree sets state 228, which reaches the
                    ' same comparison block as state 208.
                    Case 228 : GoTo L1036
                    Case 229 : GoTo L1266
                    Case 230 : GoTo L1455
                    Case 231 : GoTo L1438
                    Case 232 : GoTo L447
                    Case 233 : GoTo L1546
                    Case 234 : GoTo L128
                    Case 235 : GoTo L956
                    Case 236 : GoTo L317
                    Case 237 : GoTo L1551
                    Case 238 : GoTo L1231
                    Case 239 : GoTo L1280
                    Case 240 : GoTo L1539
                    Case 241 : GoTo L923
                    Case 242 : GoTo L757
                    Case 243 : GoTo L140
                    Case 244 : GoTo L168
                    Case 245 : GoTo L901
                    Case 246 : GoTo L676
                    Case 247 : GoTo L666
                    Case 248 : GoTo L557
                    Case 249 : GoTo L625
                    Case 250 : GoTo L567
                    Case 251 : GoTo L51
                    Case 252 : GoTo L1324
                    Case 253 : GoTo L828
                    Case 254 : GoTo L657
                    Case 255 : GoTo L727
                    Case 256 : GoTo L514
                    Case 257 : GoTo L323
                    Case 258 : GoTo L849
                    Case 259 : GoTo L1424
                    Case 260 : GoTo L62
                    Case 261 : GoTo L195
                    Case 262 : GoTo L508
                    Case 263 : GoTo L1139
                    Case 264 : GoTo L610
                    Case 265 : GoTo L1650
                    Case 266 : GoTo L813
                    Case 267 : GoTo L569
                    Case 268 : GoTo L1359
                    Case 269 : GoTo L636
                    Case 270 : GoTo L236
                    Case 271 : GoTo L1556
                    Case 272 : GoTo L935
                    Case 273 : GoTo L288
                    Case 274 : GoTo L511
                    Case 275 : GoTo L1396
                    Case 276 : GoTo L904
                    Case 277 : GoTo L528
                    Case 278 : GoTo L408
                    Case 279 : GoTo L938
                    Case 280 : GoTo L714
                    Case 281 : GoTo L591
                    Case 282 : GoTo L1444
                    Case 283 : GoTo L1138
                    Case 284 : GoTo L222
                    Case 285 : GoTo L405
                    Case 286 : GoTo L1350
                    Case 287 : GoTo L1533
                    Case 288 : GoTo L170
                    Case 289 : GoTo L1515
                    Case 290 : GoTo L1233
                    Case 291 : GoTo L803
                    Case 292 : GoTo L1198
                    Case 293 : GoTo L742
                    Case 294 : GoTo L1575
                    Case 295 : GoTo L188
                    Case 296 : GoTo L672
                    Case 297 : GoTo L650
                    Case 298 : GoTo L1408
                    Case 299 : GoTo L276
                    Case 300 : GoTo L568
                    Case 301 : GoTo L267
                    Case 302 : GoTo L694
                    Case 303 : GoTo L823
                    Case 304 : GoTo L733
                    Case 305 : GoTo L1596
                    Case 306 : GoTo L256
                    Case 307 : GoTo L420
                    Case 308 : GoTo L1502
                    Case 309 : GoTo L704
                    Case 310 : GoTo L1371
                    Case 311 : GoTo L371
                    Case 312 : GoTo L1131
                    Case 313 : GoTo L656
                    Case 314 : GoTo L240
                    Case 315 : GoTo L63
                    Case 316 : GoTo L303
                    Case 317 : GoTo L1616
                    Case 318 : GoTo L587
                    Case 319 : GoTo L1114
                    Case 320 : GoTo L349
                    Case 321 : GoTo L1042
                    Case 322 : GoTo L1352
                    Case 323 : GoTo L1317
                    Case 324 : GoTo L1449
                    Case 325 : GoTo L1630
                    Case 326 : GoTo L1442
                    Case 327 : GoTo L1018
                    Case 328 : GoTo L874
                    Case 329 : GoTo L988
                    Case 330 : GoTo L1495
                    Case 331 : GoTo L475
                    Case 332 : GoTo L173
                    Case 333 : GoTo L72
                    Case 334 : GoTo L354
                    Case 335 : GoTo L122
                    Case 336 : GoTo L976
                    Case 337 : GoTo L164
                    Case 338 : GoTo L994
                    Case 339 : GoTo L1227
                    Case 340 : GoTo L78
                    Case 341 : GoTo L1157
                    Case 342 : GoTo L632
                    Case 343 : GoTo L486
                    Case 344 : GoTo L754
                    Case 345 : GoTo L1311
                    Case 346 : GoTo L1445
                    Case 347 : GoTo L454
                    Case 348 : GoTo L1310
                    Case 349 : GoTo L899
                    Case 350 : GoTo L975
                    Case 351 : GoTo L1204
                    Case 352 : GoTo L536
                    Case 353 : GoTo L211
                    Case 354 : GoTo L107
                    Case 355 : GoTo L1385
                    Case 356 : GoTo L687
                    Case 357 : GoTo L392
                    Case 358 : GoTo L1023
                    Case 359 : GoTo L432
                    Case 360 : GoTo L218
                    Case 361 : GoTo L525
                    Case 362 : GoTo L142
                    Case 363 : GoTo L287
                    Case 364 : GoTo L556
                    Case 365 : GoTo L103
                    Case 366 : GoTo L597
                    Case 367 : GoTo L16
                    Case 368 : GoTo L539
                    Case 369 : GoTo L1037
                    Case 370 : GoTo L1055
                    Case 371 : GoTo L1604
                    Case 372 : GoTo L92
                    Case 373 : GoTo L292
                    Case 374 : GoTo L614
                    Case 375 : GoTo L487
                    Case 376 : GoTo L794
                    Case 377 : GoTo L866
                    Case 378 : GoTo L1237
                    Case 379 : GoTo L1260
                    Case 380 : GoTo L295
                    Case 381 : GoTo L264
                    Case 382 : GoTo L1528
                    Case 383 : GoTo L880
                    Case 384 : GoTo L1090
                    Case 385 : GoTo L1192
                    Case 386 : GoTo L638
                    Case 387 : GoTo L1431
                    Case 388 : GoTo L124
                    Case 389 : GoTo L1644
                    Case 390 : GoTo L1380
                    Case 391 : GoTo L580
                    Case 392 : GoTo L1113
                    Case 393 : GoTo L582
                    Case 394 : GoTo L1328
                    Case 395 : GoTo L1633
                    Case 396 : GoTo L1484
                    Case 397 : GoTo L637
                    Case 398 : GoTo L1369
                    Case 399 : GoTo L993
                    Case 400 : GoTo L1532
                    Case 401 : GoTo L982
                    Case 402 : GoTo L693
                    Case 403 : GoTo L1494
                    Case 404 : GoTo L444
                    Case 405 : GoTo L686
                    Case 406 : GoTo L917
                    Case 407 : GoTo L854
                    Case 408 : GoTo L373
                    Case 409 : GoTo L1132
                    Case 410 : GoTo L246
                    Case 411 : GoTo L1524
                    Case 412 : GoTo L1304
                    Case 413 : GoTo L28
                    Case 414 : GoTo L600
                    Case 415 : GoTo L1418
                    Case 416 : GoTo L1472
                    Case 417 : GoTo L1569
                    Case 418 : GoTo L519
                    Case 419 : GoTo L451
                    Case 420 : GoTo L332
                    Case 421 : GoTo L545
                    Case 422 : GoTo L1490
                    Case 423 : GoTo L1558
                    Case 424 : GoTo L1053
                    Case 425 : GoTo L572
                    Case 426 : GoTo L378
                    Case 427 : GoTo L304
                    Case 428 : GoTo L184
                    Case 429 : GoTo L730
                    Case 430 : GoTo L151
                    Case 431 : GoTo L425
                    Case 432 : GoTo L832
                    Case 433 : GoTo L841
                    Case 434 : GoTo L1019
                    Case 435 : GoTo L32
                    Case 436 : GoTo L895
                    Case 437 : GoTo L853
                    Case 438 : GoTo L688
                    Case 439 : GoTo L382
                    Case 440 : GoTo L96
                    Case 441 : GoTo L3
                    Case 442 : GoTo L810
                    Case 443 : GoTo L709
                    Case 444 : GoTo L157
                    Case 445 : GoTo L1443
                    Case 446 : GoTo L333
                    Case 447 : GoTo L1634
                    Case 448 : GoTo L129
                    Case 449 : GoTo L719
                    Case 450 : GoTo L430
                    Case 451 : GoTo L494
                    Case 452 : GoTo L289
                    Case 453 : GoTo L929
                    Case 454 : GoTo L1351
                    Case 455 : GoTo L1401
                    Case 456 : GoTo L445
                    Case 457 : GoTo L251
                    Case 458 : GoTo L1478
                    Case 459 : GoTo L1086
                    Case 460 : GoTo L763
                    Case 461 : GoTo L1203
                    Case 462 : GoTo L1419
                    Case 463 : GoTo L397
                    Case 464 : GoTo L1126
                    Case 465 : GoTo L999
                    Case 466 : GoTo L9
                    Case 467 : GoTo L1013
                    Case 468 : GoTo L177
                    Case 469 : GoTo L58
                    Case 470 : GoTo L875
                    Case 471 : GoTo L863
                    Case 472 : GoTo L1159
                    Case 473 : GoTo L154
                    Case 474 : GoTo L372
                    Case 475 : GoTo L547
                    Case 476 : GoTo L1460
                    Case 477 : GoTo L1448
                    Case 478 : GoTo L1420
                    Case 479 : GoTo L66
                    Case 480 : GoTo L728
                    Case 481 : GoTo L1323
                    Case 482 : GoTo L1586
                    Case 483 : GoTo L1186
                    Case 484 : GoTo L534
                    Case 485 : GoTo L963
                    Case 486 : GoTo L952
                    Case 487 : GoTo L995
                    Case 488 : GoTo L79
                    Case 489 : GoTo L1344
                    Case 490 : GoTo L77
                    Case 491 : GoTo L1303
                    Case 492 : GoTo L1508
                    Case 493 : GoTo L225
                    Case 494 : GoTo L245
                    Case 495 : GoTo L503
                    Case 496 : GoTo L413
                    Case 497 : GoTo L971
                    Case 498 : GoTo L1262
                    Case 499 : GoTo L1388
                    Case 500 : GoTo L1489
                    Case 501 : GoTo L829
                    Case 502 : GoTo L581
                    Case 503 : GoTo L497
                    Case 504 : GoTo L436
                    Case 505 : GoTo L56
                    Case 506 : GoTo L1054
                    Case 507 : GoTo L326
                    Case 508 : GoTo L1544
                    Case 509 : GoTo L361
                    Case 510 : GoTo L1457
                    Case 511 : GoTo L1026
                    Case 512 : GoTo L1488
                    Case 513 : GoTo L950
                    Case 514 : GoTo L1279
                    Case 515 : GoTo L498
                    Case 516 : GoTo L57
                    Case 517 : GoTo L675
                    Case 518 : GoTo L244
                    Case 519 : GoTo L91
                    Case 520 : GoTo L316
                    Case 521 : GoTo L996
                    Case 522 : GoTo L1545
                    Case 523 : GoTo L1397
                    Case 524 : GoTo L1238
                    Case 525 : GoTo L594
                    Case 526 : GoTo L431
                    Case 527 : GoTo L37
                    Case 528 : GoTo L83
                    Case 529 : GoTo L533
                    Case 530 : GoTo L1557
                    Case 531 : GoTo L1471
                    Case 532 : GoTo L391
                    Case 533 : GoTo L1306
                    Case 534 : GoTo L365
                    Case 535 : GoTo L502
                    Case 536 : GoTo L1080
                    Case 537 : GoTo L710
                    Case 538 : GoTo L1562
                    Case 539 : GoTo L480
                    Case 540 : GoTo L1333
                    Case 541 : GoTo L102
                    Case 542 : GoTo L870
                    Case 543 : GoTo L562
                    Case 544 : GoTo L377
                    Case 545 : GoTo L1553
                    Case 546 : GoTo L1479
                    Case 547 : GoTo L88
                    Case 548 : GoTo L1127
                    Case 549 : GoTo L343
                    Case 550 : GoTo L1030
                    Case 551 : GoTo L339
                    Case 552 : GoTo L1041
                    Case 553 : GoTo L838
                    Case 554 : GoTo L1093
                    Case 555 : GoTo L944
                    Case 556 : GoTo L44
                    Case 557 : GoTo L769
                    Case 558 : GoTo L176
                    Case 559 : GoTo L476
                    Case 560 : GoTo L1040
                    Case 561 : GoTo L1617
                    Case 562 : GoTo L1163
                    Case 563 : GoTo L1169
                    Case 564 : GoTo L1581
                    Case 565 : GoTo L529
                    Case 566 : GoTo L379
                    Case 567 : GoTo L403
                    Case 568 : GoTo L283
                    Case 569 : GoTo L482
                    Case 570 : GoTo L132
                    Case 571 : GoTo L278
                    Case 572 : GoTo L1477
                    Case 573 : GoTo L620
                    Case 574 : GoTo L1179
                    Case 575 : GoTo L1365
                    Case 576 : GoTo L760
                    Case 577 : GoTo L1008
                    Case 578 : GoTo L1087
                    Case 579 : GoTo L1000
                    Case 580 : GoTo L1096
                    Case 581 : GoTo L989
                    Case 582 : GoTo L1145
                    Case 583 : GoTo L233
                    Case 584 : GoTo L1187
                    Case 585 : GoTo L804
                    Case 586 : GoTo L1509
                    Case 587 : GoTo L147
                    Case 588 : GoTo L639
                    Case 589 : GoTo L1620
                    Case 590 : GoTo L1425
                    Case 591 : GoTo L368
                    Case 592 : GoTo L655
                    Case 593 : GoTo L1289
                    Case 594 : GoTo L1073
                    Case 595 : GoTo L1285
                    Case 596 : GoTo L253
                    Case 597 : GoTo L617
                    Case 598 : GoTo L488
                    Case 599 : GoTo L1525
                    Case 600 : GoTo L1577
                    Case 601 : GoTo L860
                    Case 602 : GoTo L586
                    Case 603 : GoTo L1270
                    Case 604 : GoTo L1097
                    Case 605 : GoTo L491
                    Case 606 : GoTo L855
                    Case 607 : GoTo L1232
                    Case 608 : GoTo L1142
                    Case 609 : GoTo L1384
                    Case 610 : GoTo L1134
                    Case 611 : GoTo L1623
                    Case 612 : GoTo L31
                    Case 613 : GoTo L1588
                    Case 614 : GoTo L284
                    Case 615 : GoTo L69
                    Case 616 : GoTo L1652
                    Case 617 : GoTo L550
                    Case 618 : GoTo L311
                    Case 619 : GoTo L12
                    Case 620 : GoTo L848
                    Case 621 : GoTo L1346
                    Case 622 : GoTo L250
                    Case 623 : GoTo L165
                    Case 624 : GoTo L643
                    Case 625 : GoTo L409
                    Case 626 : GoTo L1261
                    Case 627 : GoTo L1529
                    Case 628 : GoTo L651
                    Case 629 : GoTo L774
                    Case 630 : GoTo L1295
                    Case 631 : GoTo L374
                    Case 632 : GoTo L542
                    Case 633 : GoTo L433
                    Case 634 : GoTo L42
                    Case 635 : GoTo L1085
                    Case 636 : GoTo L1640
                    Case 637 : GoTo L1049
                    Case 638 : GoTo L1627
                    Case 639 : GoTo L1498
                    Case 640 : GoTo L782
                    Case 641 : GoTo L305
                    Case 642 : GoTo L1195
                    Case 643 : GoTo L1148
                    Case 644 : GoTo L1061
                    Case 645 : GoTo L1286
                    Case 646 : GoTo L146
                    Case 647 : GoTo L1244
                    Case 648 : GoTo L1243
                    Case 649 : GoTo L1059
                    Case 650 : GoTo L214
                    Case 651 : GoTo L367
                    Case 652 : GoTo L477
                    Case 653 : GoTo L1501
                    Case 654 : GoTo L366
                    Case 655 : GoTo L1220
                    Case 656 : GoTo L97
                    Case 657 : GoTo L575
                    Case 658 : GoTo L882
                    Case 659 : GoTo L1412
                    Case 660 : GoTo L1035
                    Case 661 : GoTo L110
                    Case 662 : GoTo L1070
                    Case 663 : GoTo L1364
                    Case 664 : GoTo L1582
                    Case 665 : GoTo L933
                    Case 666 : GoTo L1314
                    Case 667 : GoTo L1029
                    Case 668 : GoTo L711
                    Case 669 : GoTo L734
                    Case 670 : GoTo L247
                    Case 671 : GoTo L1393
                    Case 672 : GoTo L553
                    Case 673 : GoTo L1092
                    Case 674 : GoTo L1476
                    Case 675 : GoTo L1421
                    Case 676 : GoTo L1563
                    Case 677 : GoTo L957
                    Case 678 : GoTo L692
                    Case 679 : GoTo L888
                    Case 680 : GoTo L877
                    Case 681 : GoTo L208
                    Case 682 : GoTo L230
                    Case 683 : GoTo L621
                    Case 684 : GoTo L969
                    Case 685 : GoTo L1091
                    Case 686 : GoTo L1520
                    Case 687 : GoTo L1651
                    Case 688 : GoTo L1151
                    Case 689 : GoTo L1609
                    Case 690 : GoTo L535
                    Case 691 : GoTo L682
                    Case 692 : GoTo L470
                    Case 693 : GoTo L1330
                    Case 694 : GoTo L1064
                    Case 695 : GoTo L1168
                    Case 696 : GoTo L385
                    Case 697 : GoTo L1076
                    Case 698 : GoTo L1015
                    Case 699 : GoTo L399
                    Case 700 : GoTo L261
                    Case 701 : GoTo L1370
                    Case 702 : GoTo L1309
                    Case 703 : GoTo L766
                    Case 704 : GoTo L907
                    Case 705 : GoTo L270
                    Case 706 : GoTo L1450
                    Case 707 : GoTo L723
                    Case 708 : GoTo L1012
                    Case 709 : GoTo L603
                    Case 710 : GoTo L1434
                    Case 711 : GoTo L896
                    Case 712 : GoTo L1592
                    Case 713 : GoTo L466
                    Case 714 : GoTo L338
                    Case 715 : GoTo L611
                    Case 716 : GoTo L1267
                    Case 717 : GoTo L893
                    Case 718 : GoTo L1485
                    Case 719 : GoTo L181
                    Case 720 : GoTo L104
                    Case 721 : GoTo L398
                    Case 722 : GoTo L1550
                    Case 723 : GoTo L680
                    Case 724 : GoTo L876
                    Case 725 : GoTo L1245
                    Case 726 : GoTo L438
                    Case 727 : GoTo L315
                    Case 728 : GoTo L22
                    Case 729 : GoTo L50
                    Case 730 : GoTo L1512
                    Case 731 : GoTo L1119
                    Case 732 : GoTo L609
                    Case 733 : GoTo L1363
                    Case 734 : GoTo L1120
                    Case 735 : GoTo L196
                    Case 736 : GoTo L1165
                    Case 737 : GoTo L885
                    Case 738 : GoTo L205
                    Case 739 : GoTo L1576
                    Case 740 : GoTo L474
                    Case 741 : GoTo L410
                    Case 742 : GoTo L117
                    ' The media leaf for 2403590006 arrives here on both outcomes; state 294
                    ' selects the same block.
                    Case 743 : GoTo L1575
                    Case 744 : GoTo L1067
                    Case 745 : GoTo L1430
                    Case 746 : GoTo L1468
                    Case 747 : GoTo L927
                    Case 748 : GoTo L136
                    Case 749 : GoTo L127
                    Case 750 : GoTo L306
                    Case 751 : GoTo L697
                    Case 752 : GoTo L1112
                    Case 753 : GoTo L1355
                    Case 754 : GoTo L1519
                    Case 755 : GoTo L797
                    Case 756 : GoTo L1206
                    Case 757 : GoTo L135
                    Case 758 : GoTo L974
                    Case 759 : GoTo L1234
                    Case 760 : GoTo L628
                    Case 761 : GoTo L346
                    Case 762 : GoTo L357
                    Case 763 : GoTo L522
                    Case 764 : GoTo L113
                    Case 765 : GoTo L344
                    Case 766 : GoTo L402
                    Case 767 : GoTo L821
                    Case 768 : GoTo L80
                    Case 769 : GoTo L1259
                    Case 770 : GoTo L1034
                    Case 771 : GoTo L1248
                    Case 772 : GoTo L1210
                    Case 773 : GoTo L941
                    Case 774 : GoTo L960
                    Case 775 : GoTo L1521
                    Case 776 : GoTo L1299
                    Case 777 : GoTo L1621
                    Case 778 : GoTo L1482
                    Case 779 : GoTo L1589
                    Case 780 : GoTo L1587
                    Case 781 : GoTo L934
                    Case 782 : GoTo L1048
                    Case 783 : GoTo L783
                    Case 784 : GoTo L1611
                    Case 785 : GoTo L661
                    ' Shares L1203 with state 461, which is the match path of the 2565741829
                    ' comparison in the editing tree.
                    Case 786 : GoTo L1203
                    Case 787 : GoTo L1325
                    Case 788 : GoTo L1336
                    Case 789 : GoTo L182
                    Case 790 : GoTo L457
                    Case 791 : GoTo L1389
                    Case 792 : GoTo L1205
                    Case 793 : GoTo L910
                    Case 794 : GoTo L1001
                    Case 795 : GoTo L1133
                    Case 796 : GoTo L1437
                    Case 797 : GoTo L481
                    Case 798 : GoTo L340
                    Case 799 : GoTo L217
                    Case 800 : GoTo L1007
                    Case 801 : GoTo L786
                    Case 802 : GoTo L427
                    Case 803 : GoTo L798
                    Case 804 : GoTo L1413
                    Case 805 : GoTo L61
                    Case 806 : GoTo L19
                    Case 807 : GoTo L1407
                    Case 808 : GoTo L123
                    Case 809 : GoTo L604
                    Case 810 : GoTo L1426
                    Case 811 : GoTo L985
                    Case 812 : GoTo L970
                    Case 813 : GoTo L722
                    Case 814 : GoTo L36
                    Case 815 : GoTo L360
                    Case 816 : GoTo L6
                    Case 817 : GoTo L1176
                    Case 818 : GoTo L1180
                    Case 819 : GoTo L1339
                    Case 820 : GoTo L1597
                    Case 821 : GoTo L98
                    Case 822 : GoTo L1559
                    Case 823 : GoTo L162
                    Case 824 : GoTo L615
                    Case 825 : GoTo L350
                    Case 826 : GoTo L1104
                    Case 827 : GoTo L642
                    Case 828 : GoTo L924
                    Case 829 : GoTo L805
                    Case 830 : GoTo L817
                    Case 831 : GoTo L1265
                    Case 832 : GoTo L10
                    Case 833 : GoTo L1273
                    Case 834 : GoTo L55
                    Case 835 : GoTo L703
                    Case 836 : GoTo L1226
                    Case 837 : GoTo L426
                    Case 838 : GoTo L858
                    Case 839 : GoTo L1254
                    Case 840 : GoTo L1392
                    Case 841 : GoTo L38
                    Case 842 : GoTo L1223
                    Case 843 : GoTo L1211
                    Case 844 : GoTo L561
                    Case 845 : GoTo L271
                    Case 846 : GoTo L622
                    Case 847 : GoTo L320
                    Case 848 : GoTo L1101
                    Case 849 : GoTo L1292
                End Select
                ' Setup runs on the first pass and again whenever state has no case. Both results
                ' are cleared here, so a restart drops any command found before it.
                command = Nothing
                searchAll = False
                ' Picks one of two entry paths. A Nothing owner goes through state 141 to L2,
                ' which sets searchAll. Any other owner goes straight to the navigation owner test
                ' at state 441 (L3).
                condG = ownerType Is Nothing
                If Not condG Then GoTo L1
                ' The nextKz/L0 pair is the jump pattern used throughout. The fall-through path
                ' sets one target, the GoTo path overwrites it at L1, and both leave through L0,
                ' which copies the target into state and starts the next pass.
                Dim nextKz As Integer = 141
L0:
                state = nextKz
                Continue Do
L1:
                nextKz = 441
                GoTo L0
L2:
                ' searchAll is set True only here, so that the group tests below may run without
                ' an owner match.
                searchAll = True
                state = 441
                Continue Do
L3:
                ' Navigation entry test. A matching owner goes through state 619 to L12, which
                ' forces the group to run. Any other owner goes through state 816 to check whether
                ' a command has already been found.
                If ownerType Is GetType(NavigationCommands) Then GoTo L5
                Dim nextLa As Integer = 816
L4:
                state = nextLa
                Continue Do
L5:
                nextLa = 619
                GoTo L4
L6:
                ' If command already holds a RoutedUICommand, state 832 reaches L10 and the group
                ' is skipped. Otherwise state 466 reaches L9, where searchAll decides.
                If TypeOf command Is RoutedUICommand Then GoTo L8
                Dim nextLb As Integer = 466
L7:
                state = nextLb
                Continue Do
L8:
                nextLb = 832
                GoTo L7
L9:
                ' matchLc is set on three paths that meet at L13: from searchAll here, False at
                ' L10 and True at L12. A jump to L10 or L12 skips this line, so each path assigns
                ' the flag itself.
                Dim matchLc As Boolean = searchAll
                GoTo L11
L10:
                matchLc = False
L11:
                GoTo L13
L12:
                matchLc = True
L13:
                ' True sends state 367 to L16, the start of the navigation hash search. False
                ' sends state 197 to L189, the application group's entry test.
                condH = matchLc
                If Not condH Then GoTo L15
                Dim nextLd As Integer = 367
L14:
                state = nextLd
                Continue Do
L15:
                nextLd = 197
                GoTo L14
L16:
                ' The navigation tree ends in sixteen exact hash values. Each leaf compares the
                ' name only after the hash has matched one of them exactly, because two different
                ' names can share a hash.
                hash1 = NameHash(commandName)
                ' Top split: hashes up to 1788876374 go to L19 (state 806), larger ones to L104
                ' (state 720). Example: the name A hashes to 3289118412, which is larger, so it
                ' continues at L104.
                condJ = hash1 <= 1788876374UI
                If Not condJ Then GoTo L18
                Dim nextLe As Integer = 806
L17:
                state = nextLe
                Continue Do
L18:
                nextLe = 720
                GoTo L17
L19:
                ' Second level of the low half: up to 928115500 continues at L22 (state 728), the
                ' rest at L63 (state 315).
                condK = hash1 <= 928115500UI
                If Not condK Then GoTo L21
                Dim nextLf As Integer = 728
L20:
                state = nextLf
                Continue Do
L21:
                nextLf = 315
                GoTo L20
L22:
                ' Hashes up to 316527283 reach L25. Only two exact values, 135637716 and
                ' 316527283, are left in that range.
                condL = hash1 <= 316527283UI
                If Not condL Then GoTo L24
                Dim nextLg As Integer = 198
L23:
                state = nextLg
                Continue Do
L24:
                nextLg = 556
                GoTo L23
L25:
                ' condM is True when the hash is not 135637716, so the test is inverted: equality
                ' (False) goes to state 841 and the comparison at L38, inequality to state 413 and
                ' the next exact test at L28.
                condM = Not (hash1 = 135637716UI)
                If Not condM Then GoTo L27
                Dim nextLh As Integer = 413
L26:
                state = nextLh
                Continue Do
L27:
                nextLh = 841
                GoTo L26
L28:
                ' Last exact test of this branch. A hash that is neither value ends here: state
                ' 435 sets matchLj False at L32, and the chain from state 527 leads back to the
                ' group exit.
                If hash1 <> 316527283UI Then GoTo L30
                Dim nextLi As Integer = 612
L29:
                state = nextLi
                Continue Do
L30:
                nextLi = 435
                GoTo L29
L31:
                ' A name comparison counts as a match only when CompareText returns 0. The comparison
                ' rule (case, culture) is decided inside CompareText; this line only checks for zero.
                Dim matchLj As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677480, GetType(Mq9c.w9MF), 1), False, "¼"c, 160) = 0
                GoTo L33
L32:
                matchLj = False
L33:
                ' A match goes through state 814 to L36, which stores the command. No match goes
                ' to state 527 and nothing is stored.
                condN = matchLj
                If Not condN Then GoTo L35
                Dim nextLk As Integer = 814
L34:
                state = nextLk
                Continue Do
L35:
                nextLk = 527
                GoTo L34
L36:
                ' The candidate comes from Lx4 with these two arguments. The chain 527, 64, 260,
                ' 365 and 295 then passes through forwarding blocks to state 197 and the
                ' application group test.
                command = z1Y.a6D.Lx4("ȯ"c, 528)
                state = 527
                Continue Do
L37:
                ' Forwarding block that only passes control to state 64. Such blocks chain each
                ' leaf back to the group exit. They add passes but change no data.
                state = 64
                Continue Do
L38:
                ' Leaf for 135637716. Unlike L31, this comparison passes ownerType to e9L, and
                ' ownerType is Nothing on the search-all path.
                condO = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677501, ownerType, 7), False, "ˑ"c, 717) = 0
                state = 196
                Continue Do
L39:
                ' A match stores the command at L42 through state 634. Otherwise state 64 joins
                ' the same exit chain as the other leaves of this branch.
                If Not condO Then GoTo L41
                Dim nextLl As Integer = 634
L40:
                state = nextLl
                Continue Do
L41:
                nextLl = 64
                GoTo L40
L42:
                command = z1Y.a6D.Lx4("ʳ"c, 755)
                state = 64
                Continue Do
L43:
                state = 260
                Continue Do
L44:
                ' The range from 316527284 to 928115500 holds two exact values: 925183409 is
                ' compared at L57 (state 516), and 928115500 at L50 after the test at L47.
                condP = Not (hash1 = 925183409UI)
                If Not condP Then GoTo L46
                Dim nextLm As Integer = 154
L45:
                state = nextLm
                Continue Do
L46:
                nextLm = 516
                GoTo L45
L47:
                ' A hash in this range that equals neither value leaves through state 251 with
                ' matchLo False. The 925183409 case never reaches this test.
                If hash1 <> 928115500UI Then GoTo L49
                Dim nextLn As Integer = 729
L48:
                state = nextLn
                Continue Do
L49:
                nextLn = 251
                GoTo L48
L50:
                ' Leaf for 928115500. The comparison result, not the hash, decides whether L55
                ' stores a command.
                Dim matchLo As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677489, ownerType, 1), False, "Ϩ"c, 1012) = 0
                GoTo L52
L51:
                matchLo = False
L52:
                condQ = matchLo
                If Not condQ Then GoTo L54
                Dim nextLp As Integer = 834
L53:
                state = nextLp
                Continue Do
L54:
                nextLp = 505
                GoTo L53
L55:
                ' After storing, state 505 continues through L56 to state 260 and the group exit.
                command = z1Y.a6D.Lx4("Ɣ"c, 469)
                state = 505
                Continue Do
L56:
                state = 260
                Continue Do
L57:
                ' Leaf for 925183409. Its result is kept in condR and read one pass later at L58
                ' (state 469), a split that many leaves use.
                condR = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677899, ownerType, 8), False, "̤"c, 824) = 0
                state = 469
                Continue Do
L58:
                If Not condR Then GoTo L60
                Dim nextLq As Integer = 805
L59:
                state = nextLq
                Continue Do
L60:
                nextLq = 260
                GoTo L59
L61:
                command = z1Y.a6D.Lx4("ώ"c, 908)
                state = 260
                Continue Do
L62:
                state = 365
                Continue Do
L63:
                ' Range 928115501 to 1788876374: up to 1410522751 goes to L66 (state 479), the
                ' rest to L85 (state 65).
                condS = hash1 <= 1410522751UI
                If Not condS Then GoTo L65
                Dim nextLr As Integer = 479
L64:
                state = nextLr
                Continue Do
L65:
                nextLr = 65
                GoTo L64
L66:
                ' 1160147284 is compared at L79 through state 488. Any other hash moves on to the
                ' single exact test at L69.
                condT = Not (hash1 = 1160147284UI)
                If Not condT Then GoTo L68
                Dim nextLs As Integer = 615
L67:
                state = nextLs
                Continue Do
L68:
                nextLs = 488
                GoTo L67
L69:
                ' Leaf test for 1410522751. Example: a hash of 1300000000 is neither this value
                ' nor 1160147284, so state 137 sets matchLu False and the group is left without a
                ' command.
                If hash1 <> 1410522751UI Then GoTo L71
                Dim nextLt As Integer = 333
L70:
                state = nextLt
                Continue Do
L71:
                nextLt = 137
                GoTo L70
L72:
                ' Comparison for 1410522751. A match goes to L77 through state 490, which stores a
                ' command and rejoins at state 340.
                Dim matchLu As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677911, ownerType, 6), False, "ŏ"c, 339) = 0
                GoTo L74
L73:
                matchLu = False
L74:
                condU = matchLu
                If Not condU Then GoTo L76
                Dim nextLv As Integer = 490
L75:
                state = nextLv
                Continue Do
L76:
                nextLv = 340
                GoTo L75
L77:
                command = z1Y.a6D.Lx4("N"c, 13)
                state = 340
                Continue Do
L78:
                ' Forwarding block: state 120 reaches L84, then 365 (L103), 295 (L188) and finally
                ' 197.
                state = 120
                Continue Do
L79:
                ' Leaf for 1160147284, with its result read at L80 through state 768.
                condV = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677924, ownerType, 0), False, "ä"c, 248) = 0
                state = 768
                Continue Do
L80:
                If Not condV Then GoTo L82
                Dim nextLw As Integer = 528
L81:
                state = nextLw
                Continue Do
L82:
                nextLw = 120
                GoTo L81
L83:
                command = z1Y.a6D.Lx4("˲"c, 694)
                state = 120
                Continue Do
L84:
                state = 365
                Continue Do
L85:
                ' Above 1410522751 and up to 1788876374: 1647941458 goes to the comparison at L98
                ' (state 821), and every other hash goes to L88.
                condW = Not (hash1 = 1647941458UI)
                If Not condW Then GoTo L87
                Dim nextLx As Integer = 547
L86:
                state = nextLx
                Continue Do
L87:
                nextLx = 821
                GoTo L86
L88:
                ' Last test in the low navigation half. 1788876374 is the bound of the first
                ' split, so it is the only value left once 1647941458 has been ruled out.
                If hash1 <> 1788876374UI Then GoTo L90
                Dim nextLy As Integer = 519
L89:
                state = nextLy
                Continue Do
L90:
                nextLy = 372
                GoTo L89
L91:
                ' Comparison for 1788876374. A match stores through L96 and rejoins at state 656.
                Dim matchLz As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677942, ownerType, 2), False, "Ī"c, 310) = 0
                GoTo L93
L92:
                matchLz = False
L93:
                condX = matchLz
                If Not condX Then GoTo L95
                Dim nextMa As Integer = 440
L94:
                state = nextMa
                Continue Do
L95:
                nextMa = 656
                GoTo L94
L96:
                command = z1Y.a6D.Lx4("ƞ"c, 475)
                state = 656
                Continue Do
L97:
                state = 365
                Continue Do
L98:
                ' Leaf for 1647941458. e9L receives the fixed type Ee6.j6R instead of ownerType,
                ' so this comparison does not vary with the owner.
                condY = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677827, GetType(Ee6.j6R), 6), False, "̎"c, 786) = 0
                state = 140
                Continue Do
L99:
                If Not condY Then GoTo L101
                Dim nextMb As Integer = 541
L100:
                state = nextMb
                Continue Do
L101:
                nextMb = 365
                GoTo L100
L102:
                command = z1Y.a6D.Lx4("͡"c, 807)
                state = 365
                Continue Do
L103:
                state = 295
                Continue Do
L104:
                ' High navigation half (above 1788876374): up to 3155564090 goes to L107 (state
                ' 354), larger values to L148 (state 213).
                condZ = hash1 <= 3155564090UI
                If Not condZ Then GoTo L106
                Dim nextMc As Integer = 354
L105:
                state = nextMc
                Continue Do
L106:
                nextMc = 213
                GoTo L105
L107:
                ' 1788876375 to 2651393395 continues at L110; 2651393396 to 3155564090 continues
                ' at L129.
                condAa = hash1 <= 2651393395UI
                If Not condAa Then GoTo L109
                Dim nextMd As Integer = 661
L108:
                state = nextMd
                Continue Do
L109:
                nextMd = 448
                GoTo L108
L110:
                ' 2083279802 is compared at L123 (state 808). Other hashes fall to the single test
                ' for 2651393395 at L113.
                condAb = Not (hash1 = 2083279802UI)
                If Not condAb Then GoTo L112
                Dim nextMe As Integer = 764
L111:
                state = nextMe
                Continue Do
L112:
                nextMe = 808
                GoTo L111
L113:
                ' A hash in this range that matches neither value leaves through state 742 with
                ' matchMg False, then through states 335, 234, 587 and 295 to the exit.
                If hash1 <> 2651393395UI Then GoTo L115
                Dim nextMf As Integer = 97
L114:
                state = nextMf
                Continue Do
L115:
                nextMf = 742
                GoTo L114
L116:
                ' Comparison for 2651393395. e9L receives GetType(Jp9), the containing class,
                ' instead of ownerType.
                Dim matchMg As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677849, GetType(Jp9), 7), False, "Ȃ"c, 542) = 0
                GoTo L118
L117:
                matchMg = False
L118:
                condAc = matchMg
                If Not condAc Then GoTo L120
                Dim nextMh As Integer = 223
L119:
                state = nextMh
                Continue Do
L120:
                nextMh = 335
                GoTo L119
L121:
                command = z1Y.a6D.Lx4("ǻ"c, 444)
                state = 335
                Continue Do
L122:
                state = 234
                Continue Do
L123:
                ' Leaf for 2083279802. Its result is read at L124 through state 388.
                condAd = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677843, ownerType, 0), False, "Ť"c, 376) = 0
                state = 388
                Continue Do
L124:
                If Not condAd Then GoTo L126
                Dim nextMi As Integer = 749
L125:
                state = nextMi
                Continue Do
L126:
                nextMi = 234
                GoTo L125
L127:
                command = z1Y.a6D.Lx4("º"c, 242)
                state = 234
                Continue Do
L128:
                state = 587
                Continue Do
L129:
                ' 2651393396 to 3155564090: 2992294426 is compared at L142 (state 362), and other
                ' values go to L132.
                condAe = Not (hash1 = 2992294426UI)
                If Not condAe Then GoTo L131
                Dim nextMj As Integer = 570
L130:
                state = nextMj
                Continue Do
L131:
                nextMj = 362
                GoTo L130
L132:
                ' 3155564090 is the top of this range, so it is the only value left after
                ' 2992294426 has been ruled out.
                If hash1 <> 3155564090UI Then GoTo L134
                Dim nextMk As Integer = 757
L133:
                state = nextMk
                Continue Do
L134:
                nextMk = 748
                GoTo L133
L135:
                ' The type passed to e9L here is the open generic Bm82.Yb1w.Es7c(Of ), a Type
                ' object that needs no type argument.
                Dim matchMl As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677863, GetType(Bm82.Yb1w.Es7c(Of )), 0), False, "ɵ"c, 617) = 0
                GoTo L137
L136:
                matchMl = False
L137:
                condAf = matchMl
                If Not condAf Then GoTo L139
                Dim nextMm As Integer = 243
L138:
                state = nextMm
                Continue Do
L139:
                nextMm = 180
                GoTo L138
L140:
                command = z1Y.a6D.Lx4("ȃ"c, 586)
                ' The next state after storing is byte 312 of stateTableA plus 15, so this path
                ' depends on Za2.Sq4.y. A sum with no case restarts at setup, which clears the
                ' stored command.
                state = stateTableA(312) + 15
                Continue Do
L141:
                state = 587
                Continue Do
L142:
                ' Leaf for 2992294426. Its result is read at L143 through state 132.
                condAg = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677884, GetType(Jw7x.Wt1z), 0), False, "Ľ"c, 289) = 0
                state = 132
                Continue Do
L143:
                If Not condAg Then GoTo L145
                Dim nextMn As Integer = 646
L144:
                state = nextMn
                Continue Do
L145:
                nextMn = 587
                GoTo L144
L146:
                command = z1Y.a6D.Lx4("Ć"c, 332)
                state = 587
                Continue Do
L147:
                state = 295
                Continue Do
L148:
                ' Above 3155564090: up to 3410424048 goes to L151 (state 430), higher hashes to
                ' L170 (state 288).
                condAh = hash1 <= 3410424048UI
                If Not condAh Then GoTo L150
                Dim nextMo As Integer = 430
L149:
                state = nextMo
                Continue Do
L150:
                nextMo = 288
                GoTo L149
L151:
                ' 3326517961 goes to its comparison at L164 (state 337). Example: the name A
                ' hashes to 3289118412, which is not 3326517961; it then fails the 3410424048 test
                ' too and leaves through state 117 with no navigation command.
                condAi = Not (hash1 = 3326517961UI)
                If Not condAi Then GoTo L153
                Dim nextMp As Integer = 473
L152:
                state = nextMp
                Continue Do
L153:
                nextMp = 337
                GoTo L152
L154:
                If hash1 <> 3410424048UI Then GoTo L156
                ' On an exact 3410424048 the next state is four times byte 131 of stateTableA, so
                ' where the comparison path goes depends on that array. Other hashes go to state
                ' 117 and leave without a match.
                Dim nextMq As Integer = stateTableA(131) * 4
L155:
                state = nextMq
                Continue Do
L156:
                nextMq = 117
                GoTo L155
L157:
                ' Comparison for 3410424048. It passes the fixed type Tm9c.Xt2i.
                Dim matchMr As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677771, GetType(Tm9c.Xt2i), 6), False, "ń"c, 344) = 0
                GoTo L159
L158:
                matchMr = False
L159:
                condAj = matchMr
                If Not condAj Then GoTo L161
                Dim nextMs As Integer = 823
L160:
                state = nextMs
                Continue Do
L161:
                nextMs = 61
                GoTo L160
L162:
                command = z1Y.a6D.Lx4("ș"c, 594)
                state = 61
                Continue Do
L163:
                state = 73
                Continue Do
L164:
                ' Leaf for 3326517961. e9L receives GetType(z1Y.a6D).
                condAk = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677766, GetType(z1Y.a6D), 6), False, "Ξ"c, 898) = 0
                state = 623
                Continue Do
L165:
                If Not condAk Then GoTo L167
                Dim nextMt As Integer = 244
L166:
                state = nextMt
                Continue Do
L167:
                nextMt = 73
                GoTo L166
L168:
                command = z1Y.a6D.Lx4("ǎ"c, 386)
                state = 73
                Continue Do
L169:
                state = 295
                Continue Do
L170:
                ' Above 3410424048 only two exact values remain: 3818289730, compared at L183
                ' through state 111, and 4024391789, tested at L173.
                condAl = Not (hash1 = 3818289730UI)
                If Not condAl Then GoTo L172
                Dim nextMu As Integer = 332
L171:
                state = nextMu
                Continue Do
L172:
                nextMu = 111
                GoTo L171
L173:
                ' A hash above 3818289730 that is not 4024391789, such as 4100000000, goes through
                ' state 468 to L177 and leaves without a match.
                If hash1 <> 4024391789UI Then GoTo L175
                Dim nextMv As Integer = 558
L174:
                state = nextMv
                Continue Do
L175:
                nextMv = 468
                GoTo L174
L176:
                ' Comparison for 4024391789. It passes the fixed type Za2.Sq4.
                Dim matchMw As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677778, GetType(Za2.Sq4), 5), False, "ǳ"c, 495) = 0
                GoTo L178
L177:
                matchMw = False
L178:
                condAm = matchMw
                If Not condAm Then GoTo L180
                Dim nextMx As Integer = 719
L179:
                state = nextMx
                Continue Do
L180:
                nextMx = 789
                GoTo L179
L181:
                command = z1Y.a6D.Lx4("ȋ"c, 582)
                state = 789
                Continue Do
L182:
                state = 295
                Continue Do
L183:
                ' Leaf for 3818289730. A match stores at L187, and either way control goes to
                ' state 295 and on to the group exit.
                condAn = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677807, GetType(c8DR.z2Z3), 3), False, "ǰ"c, 492) = 0
                state = 428
                Continue Do
L184:
                If Not condAn Then GoTo L186
                Dim nextMy As Integer = 60
L185:
                state = nextMy
                Continue Do
L186:
                nextMy = 295
                GoTo L185
L187:
                command = z1Y.a6D.Lx4("ų"c, 317)
                state = 295
                Continue Do
L188:
                ' Navigation exit: state 197 leads to the application group's entry test.
                state = 197
                Continue Do
L189:
                ' Application entry, the same shape as the navigation one. A matching owner forces
                ' the group through state 202 and L198. Any other owner goes through state 134 to
                ' check for an existing command.
                If ownerType Is GetType(ApplicationCommands) Then GoTo L191
                Dim nextMz As Integer = 134
L190:
                state = nextMz
                Continue Do
L191:
                nextMz = 202
                GoTo L190
L192:
                ' A command found by the navigation group makes this group skip through state 735
                ' (L196, False). Otherwise L195 leaves the choice to searchAll.
                If TypeOf command Is RoutedUICommand Then GoTo L194
                Dim nextNa As Integer = 261
L193:
                state = nextNa
                Continue Do
L194:
                nextNa = 735
                GoTo L193
L195:
                Dim matchNb As Boolean = searchAll
                GoTo L197
L196:
                matchNb = False
L197:
                GoTo L199
L198:
                matchNb = True
L199:
                ' True starts the application search at L202 (state 161). False goes through state
                ' 726 to the component group at L438.
                condAo = matchNb
                If Not condAo Then GoTo L201
                Dim nextNc As Integer = 161
L200:
                state = nextNc
                Continue Do
L201:
                nextNc = 726
                GoTo L200
L202:
                ' The application tree ends in twenty-three exact values; as in every group, the
                ' hash is computed once here and reused by every test below.
                hash2 = NameHash(commandName)
                ' Top split: up to 1947395561 goes to L205 (state 738), the rest to L317 (state
                ' 236).
                condAq = hash2 <= 1947395561UI
                If Not condAq Then GoTo L204
                Dim nextNd As Integer = 738
L203:
                state = nextNd
                Continue Do
L204:
                nextNd = 236
                GoTo L203
L205:
                ' Up to 1294818664 continues at L208. 1294818665 to 1947395561 continues at L258.
                condAr = hash2 <= 1294818664UI
                If Not condAr Then GoTo L207
                Dim nextNe As Integer = 681
L206:
                state = nextNe
                Continue Do
L207:
                nextNe = 62
                GoTo L206
L208:
                ' Up to 247711946 holds two values, 231243091 and 247711946 (L211). The rest of
                ' the range goes to L230.
                condAs = hash2 <= 247711946UI
                If Not condAs Then GoTo L210
                Dim nextNf As Integer = 353
L209:
                state = nextNf
                Continue Do
L210:
                nextNf = 682
                GoTo L209
L211:
                ' Equality with 231243091 sends state 123 to L224. Otherwise L214 checks the range
                ' top, 247711946.
                condAt = Not (hash2 = 231243091UI)
                If Not condAt Then GoTo L213
                Dim nextNg As Integer = 650
L212:
                state = nextNg
                Continue Do
L213:
                nextNg = 123
                GoTo L212
L214:
                ' Neither value: state 360 sets matchNi False at L218, and the route through 163,
                ' 7, 47, 520 and 203 ends at state 726.
                If hash2 <> 247711946UI Then GoTo L216
                Dim nextNh As Integer = 799
L215:
                state = nextNh
                Continue Do
L216:
                nextNh = 360
                GoTo L215
L217:
                ' Comparison for 247711946, with the fixed type z1Y.a6D.q6Q passed to e9L.
                Dim matchNi As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677799, GetType(z1Y.a6D.q6Q), 7), False, "m"c, 113) = 0
                GoTo L219
L218:
                matchNi = False
L219:
                condAu = matchNi
                If Not condAu Then GoTo L221
                Dim nextNj As Integer = 284
L220:
                state = nextNj
                Continue Do
L221:
                nextNj = 163
                GoTo L220
L222:
                command = z1Y.a6D.Lx4("ȇ"c, 584)
                state = 163
                Continue Do
L223:
                state = 7
                Continue Do
L224:
                ' Leaf for 231243091. Its result is read at L225 through state 493.
                condAv = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677812, GetType(b0D.a5H), 6), False, "̇"c, 795) = 0
                state = 493
                Continue Do
L225:
                If Not condAv Then GoTo L227
                Dim nextNk As Integer = 130
L226:
                state = nextNk
                Continue Do
L227:
                nextNk = 7
                GoTo L226
L228:
                command = z1Y.a6D.Lx4("š"c, 305)
                state = 7
                Continue Do
L229:
                state = 47
                Continue Do
L230:
                ' 247711947 to 1294818664 holds three values: 1042076026 (L252), 1266644741 (L246)
                ' and 1294818664 (L239), tested in rising order.
                condAw = Not (hash2 = 1042076026UI)
                If Not condAw Then GoTo L232
                Dim nextNl As Integer = 583
L231:
                state = nextNl
                Continue Do
L232:
                nextNl = 118
                GoTo L231
L233:
                ' 1266644741 is also a leaf in the media tree. Each group hashes and searches on
                ' its own, so a value shared between groups does not mix them.
                condAx = Not (hash2 = 1266644741UI)
                If Not condAx Then GoTo L235
                Dim nextNm As Integer = 270
L234:
                state = nextNm
                Continue Do
L235:
                nextNm = 410
                GoTo L234
L236:
                ' Top of the range. Example: 1100000000 is none of the three values and leaves
                ' through state 314 with no command.
                If hash2 <> 1294818664UI Then GoTo L238
                Dim nextNn As Integer = 53
L237:
                state = nextNn
                Continue Do
L238:
                nextNn = 314
                GoTo L237
L239:
                ' Comparison for 1294818664. This one passes ownerType to e9L.
                Dim matchNo As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677702, ownerType, 2), False, "Œ"c, 334) = 0
                GoTo L241
L240:
                matchNo = False
L241:
                condAy = matchNo
                If Not condAy Then GoTo L243
                Dim nextNp As Integer = 518
L242:
                state = nextNp
                Continue Do
L243:
                nextNp = 494
                GoTo L242
L244:
                command = z1Y.a6D.Lx4("ƿ"c, 494)
                state = 494
                Continue Do
L245:
                state = 457
                Continue Do
L246:
                ' Leaf for 1266644741, passing the fixed type c8DR.z2Z3.
                condAz = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677727, GetType(c8DR.z2Z3), 2), False, "ˍ"c, 721) = 0
                state = 670
                Continue Do
L247:
                If Not condAz Then GoTo L249
                Dim nextNq As Integer = 622
L248:
                state = nextNq
                Continue Do
L249:
                nextNq = 457
                GoTo L248
L250:
                command = z1Y.a6D.Lx4("Ç"c, 149)
                state = 457
                Continue Do
L251:
                state = 47
                Continue Do
L252:
                ' Leaf for 1042076026. A match goes through state 306 to L256, which stores and
                ' continues at state 47.
                condBa = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677719, GetType(Qa6.Aj1), 1), False, "¸"c, 164) = 0
                state = 596
                Continue Do
L253:
                If Not condBa Then GoTo L255
                Dim nextNr As Integer = 306
L254:
                state = nextNr
                Continue Do
L255:
                nextNr = 47
                GoTo L254
L256:
                command = z1Y.a6D.Lx4("ɛ"c, 520)
                state = 47
                Continue Do
L257:
                state = 520
                Continue Do
L258:
                ' 1294818665 to 1947395561: up to 1491228771 goes to L261 (state 700), the rest to
                ' L289 (state 452).
                condBb = hash2 <= 1491228771UI
                If Not condBb Then GoTo L260
                Dim nextNs As Integer = 700
L259:
                state = nextNs
                Continue Do
L260:
                nextNs = 452
                GoTo L259
L261:
                ' Three values, 1401622761, 1469573738 and 1491228771, are checked in rising
                ' order. The first two go straight to their comparisons at L283 and L277.
                condBc = Not (hash2 = 1401622761UI)
                If Not condBc Then GoTo L263
                Dim nextNt As Integer = 381
L262:
                state = nextNt
                Continue Do
L263:
                nextNt = 568
                GoTo L262
L264:
                ' 1469573738 is also an editing-tree leaf, and the two comparisons pass e9L the
                ' same first argument, ownerType and 1.
                condBd = Not (hash2 = 1469573738UI)
                If Not condBd Then GoTo L266
                Dim nextNu As Integer = 301
L265:
                state = nextNu
                Continue Do
L266:
                nextNu = 67
                GoTo L265
L267:
                ' Only 1491228771 is left here. Anything else falls out through state 845 with
                ' matchNw False.
                If hash2 <> 1491228771UI Then GoTo L269
                Dim nextNv As Integer = 705
L268:
                state = nextNv
                Continue Do
L269:
                nextNv = 845
                GoTo L268
L270:
                ' Comparison for 1491228771. A match stores at L275 and rejoins at state 299.
                Dim matchNw As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677742, ownerType, 1), False, "Ú"c, 198) = 0
                GoTo L272
L271:
                matchNw = False
L272:
                condBe = matchNw
                If Not condBe Then GoTo L274
                Dim nextNx As Integer = 172
L273:
                state = nextNx
                Continue Do
L274:
                nextNx = 299
                GoTo L273
L275:
                command = z1Y.a6D.Lx4("Ŵ"c, 288)
                state = 299
                Continue Do
L276:
                state = 40
                Continue Do
L277:
                ' Leaf for 1469573738. Its result is read at L278 through state 571.
                condBf = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677736, ownerType, 1), False, "Ǌ"c, 470) = 0
                state = 571
                Continue Do
L278:
                If Not condBf Then GoTo L280
                Dim nextNy As Integer = 220
L279:
                state = nextNy
                Continue Do
L280:
                nextNy = 40
                GoTo L279
L281:
                command = z1Y.a6D.Lx4(ChrW(&H9B), 206)
                state = 40
                Continue Do
L282:
                state = 273
                Continue Do
L283:
                ' Leaf for 1401622761. Its result is read at L284 through state 614.
                condBg = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677728, ownerType, 0), False, "͇"c, 859) = 0
                state = 614
                Continue Do
L284:
                If Not condBg Then GoTo L286
                Dim nextNz As Integer = 363
L285:
                state = nextNz
                Continue Do
L286:
                nextNz = 273
                GoTo L285
L287:
                command = z1Y.a6D.Lx4("̉"c, 863)
                state = 273
                Continue Do
L288:
                state = 520
                Continue Do
L289:
                ' 1491228772 to 1947395561: 1703884388 goes to L311 (state 618), and other values
                ' go to L292.
                condBh = Not (hash2 = 1703884388UI)
                If Not condBh Then GoTo L291
                Dim nextOa As Integer = 373
L290:
                state = nextOa
                Continue Do
L291:
                nextOa = 618
                GoTo L290
L292:
                ' Equality with 1912425167 takes its next state from byte 414 of stateTableA plus
                ' 476. Inequality goes to L295 through state 380.
                condBi = Not (hash2 = 1912425167UI)
                If Not condBi Then GoTo L294
                Dim nextOb As Integer = 380
L293:
                state = nextOb
                Continue Do
L294:
                nextOb = stateTableA(414) + 476
                GoTo L293
L295:
                ' Last value of the low application half. 1947395561 is the split bound used at
                ' L202.
                If hash2 <> 1947395561UI Then GoTo L297
                Dim nextOc As Integer = 144
L296:
                state = nextOc
                Continue Do
L297:
                nextOc = 3
                GoTo L296
L298:
                ' Comparison for 1947395561, with GetType(m8CD.Di5x) as the type.
                Dim matchOd As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677759, GetType(m8CD.Di5x), 6), False, "Ù"c, 197) = 0
                GoTo L300
L299:
                matchOd = False
L300:
                condBj = matchOd
                If Not condBj Then GoTo L302
                Dim nextOe As Integer = 316
L301:
                state = nextOe
                Continue Do
L302:
                nextOe = 427
                GoTo L301
L303:
                command = z1Y.a6D.Lx4("ψ"c, 927)
                state = 427
                Continue Do
L304:
                state = 0
                Continue Do
L305:
                ' Comparison with the fixed type Mq9c.w9MF.Qe18. Its result is read at L306
                ' through state 750, and a match stores at L309 and goes to state 0.
                condBk = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677747, GetType(Mq9c.w9MF.Qe18), 1), False, "ϐ"c, 972) = 0
                state = 750
                Continue Do
L306:
                If Not condBk Then GoTo L308
                Dim nextOf As Integer = 24
L307:
                state = nextOf
                Continue Do
L308:
                nextOf = 0
                GoTo L307
L309:
                command = z1Y.a6D.Lx4("˛"c, 643)
                state = 0
                Continue Do
L310:
                state = 520
                Continue Do
L311:
                ' Leaf for 1703884388. Its result is read at L312 through state 48, and a match
                ' stores at L315 and goes directly to state 520.
                condBl = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677135, GetType(r0Y.c0Z), 4), False, "Ŗ"c, 330) = 0
                state = 48
                Continue Do
L312:
                If Not condBl Then GoTo L314
                Dim nextOg As Integer = 727
L313:
                state = nextOg
                Continue Do
L314:
                nextOg = 520
                GoTo L313
L315:
                command = z1Y.a6D.Lx4("Τ"c, 1021)
                state = 520
                Continue Do
L316:
                state = 203
                Continue Do
L317:
                ' High application half (above 1947395561): up to 3097358362 goes to L320, larger
                ' values to L379 (state 566).
                condBm = hash2 <= 3097358362UI
                If Not condBm Then GoTo L319
                Dim nextOh As Integer = 847
L318:
                state = nextOh
                Continue Do
L319:
                nextOh = 566
                GoTo L318
L320:
                ' Up to 2203282280 goes to L323, which has three leaf values. 2203282281 to
                ' 3097358362 goes to L351.
                condBn = hash2 <= 2203282280UI
                If Not condBn Then GoTo L322
                Dim nextOi As Integer = 257
L321:
                state = nextOi
                Continue Do
L322:
                nextOi = 92
                GoTo L321
L323:
                ' 2177370620 goes to L345 and 2200802204 to L339. Anything else is tested against
                ' 2203282280 at L329.
                condBo = Not (hash2 = 2177370620UI)
                If Not condBo Then GoTo L325
                Dim nextOj As Integer = 507
L324:
                state = nextOj
                Continue Do
L325:
                nextOj = 205
                GoTo L324
L326:
                ' Equality with 2200802204 goes through state 551 to its comparison. Any other
                ' hash in the range reaches the last test.
                condBp = Not (hash2 = 2200802204UI)
                If Not condBp Then GoTo L328
                Dim nextOk As Integer = 70
L327:
                state = nextOk
                Continue Do
L328:
                nextOk = 551
                GoTo L327
L329:
                ' A value between the leaves, such as 2190000000, leaves through state 446 with
                ' matchOm False and passes 714, 765, 825, 426 and 203 to the exit.
                If hash2 <> 2203282280UI Then GoTo L331
                Dim nextOl As Integer = 420
L330:
                state = nextOl
                Continue Do
L331:
                nextOl = 446
                GoTo L330
L332:
                ' Comparison for 2203282280, passing Tm9c.Xt2i.
                Dim matchOm As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677123, GetType(Tm9c.Xt2i), 7), False, ChrW(&H87), 155) = 0
                GoTo L334
L333:
                matchOm = False
L334:
                condBq = matchOm
                If Not condBq Then GoTo L336
                Dim nextOn As Integer = 142
L335:
                state = nextOn
                Continue Do
L336:
                nextOn = 714
                GoTo L335
L337:
                command = z1Y.a6D.Lx4("Ȗ"c, 588)
                state = 714
                Continue Do
L338:
                state = 765
                Continue Do
L339:
                ' Leaf for 2200802204, passing b0D.a5H. Its result is read at L340 through state
                ' 798.
                condBr = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677139, GetType(b0D.a5H), 8), False, "ʲ"c, 686) = 0
                state = 798
                Continue Do
L340:
                If Not condBr Then GoTo L342
                Dim nextOo As Integer = 549
L341:
                state = nextOo
                Continue Do
L342:
                nextOo = 765
                GoTo L341
L343:
                command = z1Y.a6D.Lx4("ʻ"c, 736)
                state = 765
                Continue Do
L344:
                state = 825
                Continue Do
L345:
                ' Leaf for 2177370620. Its result is read at L346 through state 761.
                condBs = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677167, GetType(Mq9c.w9MF.Qe18), 0), False, "¡"c, 189) = 0
                state = 761
                Continue Do
L346:
                If Not condBs Then GoTo L348
                Dim nextOp As Integer = 320
L347:
                state = nextOp
                Continue Do
L348:
                nextOp = 825
                GoTo L347
L349:
                command = z1Y.a6D.Lx4("͔"c, 776)
                state = 825
                Continue Do
L350:
                state = 426
                Continue Do
L351:
                ' Range 2203282281 to 3097358362. condBt is copied into matchOq before the next
                ' line, so the branch below uses the value computed here even though a shared
                ' array changes in between.
                condBt = Not (hash2 = 2334404017UI)
                Dim matchOq As Boolean = condBt
                ' Writes element 124 of m8CD.Di5x.q back as its own square kept to the bits of
                ' 238: 3 becomes 9 And 238 = 8, and 5 becomes 25 And 238 = 8. The product fits in
                ' UInteger (at most 65025) and the mask keeps it below 256, so CByte cannot
                ' overflow. This runs every time a hash in this range passes here.
                m8CD.Di5x.q(124) = CByte(CUInt(m8CD.Di5x.q(124)) * CUInt(m8CD.Di5x.q(124)) And 238UI)
                ' Equality with 2334404017 goes through state 408 to L373. Other hashes go on to
                ' L354.
                If Not matchOq Then GoTo L353
                Dim nextOr As Integer = 334
L352:
                state = nextOr
                Continue Do
L353:
                nextOr = 408
                GoTo L352
L354:
                ' On 3007971976 the next state is byte 239 of stateTableA plus 445. Other hashes
                ' go to the test for 3097358362 at L357.
                condBu = Not (hash2 = 3007971976UI)
                If Not condBu Then GoTo L356
                Dim nextOs As Integer = 762
L355:
                state = nextOs
                Continue Do
L356:
                nextOs = stateTableA(239) + 445
                GoTo L355
L357:
                ' 3097358362 is the top of this range. A miss leaves through state 509 and the
                ' chain 654, 474, 426 and 203.
                If hash2 <> 3097358362UI Then GoTo L359
                Dim nextOt As Integer = 815
L358:
                state = nextOt
                Continue Do
L359:
                nextOt = 509
                GoTo L358
L360:
                ' Comparison for 3097358362, using ownerType.
                Dim matchOu As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677157, ownerType, 7), False, "͇"c, 859) = 0
                GoTo L362
L361:
                matchOu = False
L362:
                condBv = matchOu
                If Not condBv Then GoTo L364
                Dim nextOv As Integer = 534
L363:
                state = nextOv
                Continue Do
L364:
                nextOv = 654
                GoTo L363
L365:
                command = z1Y.a6D.Lx4("θ"c, 997)
                state = 654
                Continue Do
L366:
                state = 474
                Continue Do
L367:
                ' Comparison whose result is read at L368 through state 591. A match stores at
                ' L371 and continues at state 474.
                condBw = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677180, ownerType, 7), False, "ő"c, 333) = 0
                state = 591
                Continue Do
L368:
                If Not condBw Then GoTo L370
                Dim nextOw As Integer = 311
L369:
                state = nextOw
                Continue Do
L370:
                nextOw = 474
                GoTo L369
L371:
                command = z1Y.a6D.Lx4(ChrW(&H14), 74)
                state = 474
                Continue Do
L372:
                state = 426
                Continue Do
L373:
                ' Leaf for 2334404017. Its result is read at L374 through state 631, and both
                ' outcomes reach state 426.
                condBx = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677171, ownerType, 0), False, "Ͳ"c, 878) = 0
                state = 631
                Continue Do
L374:
                If Not condBx Then GoTo L376
                Dim nextOx As Integer = 544
L375:
                state = nextOx
                Continue Do
L376:
                nextOx = 426
                GoTo L375
L377:
                command = z1Y.a6D.Lx4(ChrW(&H88), 215)
                state = 426
                Continue Do
L378:
                state = 203
                Continue Do
L379:
                ' Above 3097358362: up to 3825379934 goes to L382 (state 439), larger values to
                ' L410 (state 741).
                condBy = hash2 <= 3825379934UI
                If Not condBy Then GoTo L381
                Dim nextOy As Integer = 439
L380:
                state = nextOy
                Continue Do
L381:
                nextOy = 741
                GoTo L380
L382:
                ' 3448155331 goes to L404 and 3799286124 to L398. The remaining hashes reach the
                ' 3825379934 test.
                condBz = Not (hash2 = 3448155331UI)
                If Not condBz Then GoTo L384
                Dim nextOz As Integer = 696
L383:
                state = nextOz
                Continue Do
L384:
                nextOz = 188
                GoTo L383
L385:
                ' Equality with 3799286124 goes through state 721 to L398. Other hashes go to
                ' L388.
                condCa = Not (hash2 = 3799286124UI)
                If Not condCa Then GoTo L387
                Dim nextPa As Integer = 226
L386:
                state = nextPa
                Continue Do
L387:
                nextPa = 721
                GoTo L386
L388:
                ' A miss goes through state 357 to L392 and then to state 463, whose block L397
                ' computes its next state from stateTableB.
                If hash2 <> 3825379934UI Then GoTo L390
                Dim nextPb As Integer = 532
L389:
                state = nextPb
                Continue Do
L390:
                nextPb = 357
                GoTo L389
L391:
                ' Comparison for 3825379934. A match stores at L396 and continues at state 463,
                ' the same table-driven block that a miss reaches.
                Dim matchPc As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677071, ownerType, 2), False, ChrW(&H96), 138) = 0
                GoTo L393
L392:
                matchPc = False
L393:
                condCb = matchPc
                If Not condCb Then GoTo L395
                Dim nextPd As Integer = 25
L394:
                state = nextPd
                Continue Do
L395:
                nextPd = 463
                GoTo L394
L396:
                command = z1Y.a6D.Lx4("ȴ"c, 596)
                state = 463
                Continue Do
L397:
                ' The next state is byte 24 of stateTableB plus 414, so the route back to the
                ' group exit depends on m8CD.Di5x.q.
                state = stateTableB(24) + 414
                Continue Do
L398:
                ' Leaf for 3799286124. Its result is read at L399 through state 699, and both
                ' outcomes meet at state 567 and then go through 625 and 203.
                condCc = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677080, GetType(Tm9c.Xt2i), 7), False, "Ø"c, 196) = 0
                state = 699
                Continue Do
L399:
                If Not condCc Then GoTo L401
                Dim nextPe As Integer = 766
L400:
                state = nextPe
                Continue Do
L401:
                nextPe = 567
                GoTo L400
L402:
                command = z1Y.a6D.Lx4("Ƽ"c, 477)
                state = 567
                Continue Do
L403:
                state = 625
                Continue Do
L404:
                ' Leaf for 3448155331. Its result is read at L405 through state 285.
                condCd = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677072, GetType(m8CD.Di5x), 0), False, "˽"c, 737) = 0
                state = 285
                Continue Do
L405:
                If Not condCd Then GoTo L407
                Dim nextPf As Integer = 278
L406:
                state = nextPf
                Continue Do
L407:
                nextPf = 625
                GoTo L406
L408:
                command = z1Y.a6D.Lx4("ů"c, 269)
                state = 625
                Continue Do
L409:
                state = 203
                Continue Do
L410:
                ' Above 3825379934. Equality with 3839184739 sends state 359 to its comparison at
                ' L432. Any other hash takes its next state from byte 289 of stateTableB plus 296.
                condCe = Not (hash2 = 3839184739UI)
                If Not condCe Then GoTo L412
                Dim nextPg As Integer = stateTableB(289) + 296
L411:
                state = nextPg
                Continue Do
L412:
                nextPg = 359
                GoTo L411
L413:
                ' 3895594280 goes to L426 (state 837). Other hashes reach the last test at L416.
                condCf = Not (hash2 = 3895594280UI)
                If Not condCf Then GoTo L415
                Dim nextPh As Integer = 170
L414:
                state = nextPh
                Continue Do
L415:
                nextPh = 837
                GoTo L414
L416:
                ' Last application value, 3975037373. A larger or unmatched hash leaves through
                ' state 307 with matchPj False.
                If hash2 <> 3975037373UI Then GoTo L418
                Dim nextPi As Integer = 176
L417:
                state = nextPi
                Continue Do
L418:
                nextPi = 307
                GoTo L417
L419:
                ' Comparison for 3975037373, passing z1Y.a6D.q6Q.
                Dim matchPj As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677098, GetType(z1Y.a6D.q6Q), 2), False, "ƙ"c, 389) = 0
                GoTo L421
L420:
                matchPj = False
L421:
                condCg = matchPj
                If Not condCg Then GoTo L423
                Dim nextPk As Integer = 37
L422:
                state = nextPk
                Continue Do
L423:
                nextPk = 431
                GoTo L422
L424:
                command = z1Y.a6D.Lx4("ǻ"c, 408)
                state = 431
                Continue Do
L425:
                state = 526
                Continue Do
L426:
                ' Leaf for 3895594280. Its result is read at L427 through state 802.
                condCh = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677109, GetType(Jw7x.Wt1z), 2), False, "ˤ"c, 760) = 0
                state = 802
                Continue Do
L427:
                If Not condCh Then GoTo L429
                Dim nextPl As Integer = 450
L428:
                state = nextPl
                Continue Do
L429:
                nextPl = 526
                GoTo L428
L430:
                command = z1Y.a6D.Lx4("¼"c, 216)
                state = 526
                Continue Do
L431:
                state = 203
                Continue Do
L432:
                ' Leaf for 3839184739. Its result is read at L433 through state 633, and a match
                ' stores at L436 and goes straight to state 203.
                condCi = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677007, ownerType, 0), False, "ģ"c, 319) = 0
                state = 633
                Continue Do
L433:
                If Not condCi Then GoTo L435
                Dim nextPm As Integer = 504
L434:
                state = nextPm
                Continue Do
L435:
                nextPm = 203
                GoTo L434
L436:
                command = z1Y.a6D.Lx4("Ǝ"c, 491)
                state = 203
                Continue Do
L437:
                ' Application exit: state 726 is the component group's entry test at L438.
                state = 726
                Continue Do
L438:
                ' Component entry. A matching owner reaches L447 through state 232 and forces the
                ' group. Any other owner goes through state 42 to check the current command.
                If ownerType Is GetType(ComponentCommands) Then GoTo L440
                Dim nextPn As Integer = 42
L439:
                state = nextPn
                Continue Do
L440:
                nextPn = 232
                GoTo L439
L441:
                ' This group's check casts with DirectCast. A Nothing command passes and sends
                ' state 404 to L444, where searchAll decides.
                If DirectCast(command, RoutedUICommand) IsNot Nothing Then GoTo L443
                Dim nextPo As Integer = 404
L442:
                state = nextPo
                Continue Do
L443:
                nextPo = 456
                GoTo L442
L444:
                Dim matchPp As Boolean = searchAll
                GoTo L446
L445:
                matchPp = False
L446:
                GoTo L448
L447:
                matchPp = True
L448:
                ' True starts the component search at L451 (state 419). False goes through state
                ' 121 to the editing group at L735.
                condCj = matchPp
                If Not condCj Then GoTo L450
                Dim nextPq As Integer = 419
L449:
                state = nextPq
                Continue Do
L450:
                nextPq = 121
                GoTo L449
L451:
                ' The component tree ends in twenty-seven exact values.
                hash3 = NameHash(commandName)
                ' Top split at 2202878094: lower hashes go to L454, higher ones to L588.
                condCl = hash3 <= 2202878094UI
                If Not condCl Then GoTo L453
                Dim nextPr As Integer = 347
L452:
                state = nextPr
                Continue Do
L453:
                nextPr = 166
                GoTo L452
L454:
                ' Up to 816934497 goes to L457. 816934498 to 2202878094 goes to L516.
                condCm = hash3 <= 816934497UI
                If Not condCm Then GoTo L456
                Dim nextPs As Integer = 790
L455:
                state = nextPs
                Continue Do
L456:
                nextPs = 179
                GoTo L455
L457:
                ' Up to 380659746 holds three values, 1160441, 179205619 and 380659746 (L460). The
                ' rest of the range goes to L488.
                condCn = hash3 <= 380659746UI
                If Not condCn Then GoTo L459
                Dim nextPt As Integer = 224
L458:
                state = nextPt
                Continue Do
L459:
                nextPt = 598
                GoTo L458
L460:
                ' Equality with 1160441 sends state 569 to its comparison at L482. Other hashes
                ' continue at L463.
                condCo = Not (hash3 = 1160441UI)
                If Not condCo Then GoTo L462
                Dim nextPu As Integer = 83
L461:
                state = nextPu
                Continue Do
L462:
                nextPu = 569
                GoTo L461
L463:
                ' 179205619 goes to L476 (state 559). Other values are tested against 380659746.
                condCp = Not (hash3 = 179205619UI)
                If Not condCp Then GoTo L465
                Dim nextPv As Integer = 713
L464:
                state = nextPv
                Continue Do
L465:
                nextPv = 559
                GoTo L464
L466:
                ' A miss passes states 692, 331, 797, 375, 34, 318 and 669 to state 121, the
                ' component exit.
                If hash3 <> 380659746UI Then GoTo L468
                Dim nextPw As Integer = 57
L467:
                state = nextPw
                Continue Do
L468:
                nextPw = 692
                GoTo L467
L469:
                ' Comparison for 380659746, passing Yd9.Mn9.
                Dim matchPx As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676993, GetType(Yd9.Mn9), 4), False, "E"c, 89) = 0
                GoTo L471
L470:
                matchPx = False
L471:
                condCq = matchPx
                If Not condCq Then GoTo L473
                Dim nextPy As Integer = 740
L472:
                state = nextPy
                Continue Do
L473:
                nextPy = 331
                GoTo L472
L474:
                command = z1Y.a6D.Lx4("ŀ"c, 294)
                state = 331
                Continue Do
L475:
                state = 797
                Continue Do
L476:
                ' Leaf for 179205619, passing b0D.a5H. Its result is read at L477 through state
                ' 652.
                condCr = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677015, GetType(b0D.a5H), 4), False, "ʹ"c, 677) = 0
                state = 652
                Continue Do
L477:
                If Not condCr Then GoTo L479
                Dim nextPz As Integer = 539
L478:
                state = nextPz
                Continue Do
L479:
                nextPz = 797
                GoTo L478
L480:
                command = z1Y.a6D.Lx4("'"c, 64)
                state = 797
                Continue Do
L481:
                state = 375
                Continue Do
L482:
                ' Leaf for 1160441. Its result is read at L483 through state 21.
                condCs = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677030, ownerType, 2), False, "ņ"c, 346) = 0
                state = 21
                Continue Do
L483:
                If Not condCs Then GoTo L485
                Dim nextQa As Integer = 343
L484:
                state = nextQa
                Continue Do
L485:
                nextQa = 375
                GoTo L484
L486:
                command = z1Y.a6D.Lx4("ĩ"c, 321)
                state = 375
                Continue Do
L487:
                state = 34
                Continue Do
L488:
                ' 380659747 to 816934497: 718606697 goes to L510, 784210496 to L504, and the range
                ' top 816934497 is tested at L494.
                condCt = Not (hash3 = 718606697UI)
                If Not condCt Then GoTo L490
                Dim nextQb As Integer = 605
L489:
                state = nextQb
                Continue Do
L490:
                nextQb = 152
                GoTo L489
L491:
                ' Equality with 784210496 goes through state 124 to L504. Other hashes reach the
                ' range top.
                condCu = Not (hash3 = 784210496UI)
                If Not condCu Then GoTo L493
                Dim nextQc As Integer = 451
L492:
                state = nextQc
                Continue Do
L493:
                nextQc = 124
                GoTo L492
L494:
                ' A miss goes through state 515 to L498 and then through 495, 139 and 34 to the
                ' common route.
                If hash3 <> 816934497UI Then GoTo L496
                Dim nextQd As Integer = 503
L495:
                state = nextQd
                Continue Do
L496:
                nextQd = 515
                GoTo L495
L497:
                ' Comparison for 816934497, using ownerType.
                Dim matchQe As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677052, ownerType, 7), False, "͑"c, 845) = 0
                GoTo L499
L498:
                matchQe = False
L499:
                condCv = matchQe
                If Not condCv Then GoTo L501
                Dim nextQf As Integer = 535
L500:
                state = nextQf
                Continue Do
L501:
                nextQf = 495
                GoTo L500
L502:
                command = z1Y.a6D.Lx4("ʦ"c, 719)
                state = 495
                Continue Do
L503:
                state = 139
                Continue Do
L504:
                ' Leaf for 784210496, passing Jw7x.Wt1z. Its result is read at L505 through state
                ' 5.
                condCw = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676941, GetType(Jw7x.Wt1z), 5), False, "γ"c, 943) = 0
                state = 5
                Continue Do
L505:
                If Not condCw Then GoTo L507
                Dim nextQg As Integer = 262
L506:
                state = nextQg
                Continue Do
L507:
                nextQg = 139
                GoTo L506
L508:
                command = z1Y.a6D.Lx4(ChrW(&H1), 107)
                state = 139
                Continue Do
L509:
                state = 34
                Continue Do
L510:
                ' Leaf for 718606697. Its result is read at L511 through state 274.
                condCx = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676949, ownerType, 8), False, "ɓ"c, 591) = 0
                state = 274
                Continue Do
L511:
                If Not condCx Then GoTo L513
                Dim nextQh As Integer = 256
L512:
                state = nextQh
                Continue Do
L513:
                nextQh = 34
                GoTo L512
L514:
                command = z1Y.a6D.Lx4("ϭ"c, 902)
                state = 34
                Continue Do
L515:
                state = 318
                Continue Do
L516:
                ' 816934498 to 2202878094: up to 1586947100 goes to L519, the rest to L547.
                condCy = hash3 <= 1586947100UI
                If Not condCy Then GoTo L518
                Dim nextQi As Integer = 418
L517:
                state = nextQi
                Continue Do
L518:
                nextQi = 475
                GoTo L517
L519:
                ' Equality with 963806019 takes its next state from byte 336 of stateTableB minus
                ' 68. A byte below 68 gives a negative state, which has no case and restarts the
                ' lookup at setup.
                condCz = Not (hash3 = 963806019UI)
                If Not condCz Then GoTo L521
                Dim nextQj As Integer = 763
L520:
                state = nextQj
                Continue Do
L521:
                nextQj = stateTableB(336) - 68
                GoTo L520
L522:
                ' 1549184136 goes to L535 (state 690). Others reach the 1586947100 test at L525.
                condDa = Not (hash3 = 1549184136UI)
                If Not condDa Then GoTo L524
                Dim nextQk As Integer = 361
L523:
                state = nextQk
                Continue Do
L524:
                nextQk = 690
                GoTo L523
L525:
                ' A miss goes through state 565 and then 484, 151, 171 and 318.
                If hash3 <> 1586947100UI Then GoTo L527
                Dim nextQl As Integer = 277
L526:
                state = nextQl
                Continue Do
L527:
                nextQl = 565
                GoTo L526
L528:
                ' Comparison for 1586947100, passing c8DR.z2Z3.
                Dim matchQm As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676963, GetType(c8DR.z2Z3), 5), False, "ů"c, 371) = 0
                GoTo L530
L529:
                matchQm = False
L530:
                condDb = matchQm
                If Not condDb Then GoTo L532
                Dim nextQn As Integer = 529
L531:
                state = nextQn
                Continue Do
L532:
                nextQn = 484
                GoTo L531
L533:
                command = z1Y.a6D.Lx4("ϐ"c, 956)
                state = 484
                Continue Do
L534:
                state = 151
                Continue Do
L535:
                ' Leaf for 1549184136. Its result is read at L536 through state 352.
                condDc = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676984, GetType(Jw7x.Wt1z), 8), False, "Z"c, 70) = 0
                state = 352
                Continue Do
L536:
                If Not condDc Then GoTo L538
                Dim nextQo As Integer = 368
L537:
                state = nextQo
                Continue Do
L538:
                nextQo = 151
                GoTo L537
L539:
                command = z1Y.a6D.Lx4("ŀ"c, 301)
                state = 151
                Continue Do
L540:
                state = 171
                Continue Do
L541:
                ' Comparison whose result is read at L542 through state 632. A match stores at
                ' L545 and continues at state 171.
                condDd = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677383, ownerType, 7), False, "Ō"c, 336) = 0
                state = 632
                Continue Do
L542:
                If Not condDd Then GoTo L544
                Dim nextQp As Integer = 421
L543:
                state = nextQp
                Continue Do
L544:
                nextQp = 171
                GoTo L543
L545:
                command = z1Y.a6D.Lx4("ɩ"c, 519)
                state = 171
                Continue Do
L546:
                state = 318
                Continue Do
L547:
                ' 1586947101 to 2202878094: up to 1661242659 goes to L550, above that to L569.
                condDe = hash3 <= 1661242659UI
                If Not condDe Then GoTo L549
                Dim nextQq As Integer = 617
L548:
                state = nextQq
                Continue Do
L549:
                nextQq = 267
                GoTo L548
L550:
                ' 1594956275 goes to L563 (state 116). Others reach the 1661242659 test.
                condDf = Not (hash3 = 1594956275UI)
                If Not condDf Then GoTo L552
                Dim nextQr As Integer = 672
L551:
                state = nextQr
                Continue Do
L552:
                nextQr = 116
                GoTo L551
L553:
                ' A miss leaves through state 248 and then 543, 300 and 318.
                If hash3 <> 1661242659UI Then GoTo L555
                Dim nextQs As Integer = 364
L554:
                state = nextQs
                Continue Do
L555:
                nextQs = 248
                GoTo L554
L556:
                ' Comparison for 1661242659, using ownerType.
                Dim matchQt As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677418, ownerType, 7), False, "ř"c, 325) = 0
                GoTo L558
L557:
                matchQt = False
L558:
                condDg = matchQt
                If Not condDg Then GoTo L560
                Dim nextQu As Integer = 844
L559:
                state = nextQu
                Continue Do
L560:
                nextQu = 543
                GoTo L559
L561:
                command = z1Y.a6D.Lx4("ÿ"c, 144)
                state = 543
                Continue Do
L562:
                state = 300
                Continue Do
L563:
                ' Leaf for 1594956275. Its result is read at L564 through state 56.
                condDh = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677437, ownerType, 3), False, "˼"c, 736) = 0
                state = 56
                Continue Do
L564:
                If Not condDh Then GoTo L566
                Dim nextQv As Integer = 250
L565:
                state = nextQv
                Continue Do
L566:
                nextQv = 300
                GoTo L565
L567:
                command = z1Y.a6D.Lx4("ʴ"c, 708)
                state = 300
                Continue Do
L568:
                state = 318
                Continue Do
L569:
                ' 1661242660 to 2202878094 has two values: 2073626595, compared at L582, and the
                ' range top 2202878094, tested at L572.
                condDi = Not (hash3 = 2073626595UI)
                If Not condDi Then GoTo L571
                Dim nextQw As Integer = 425
L570:
                state = nextQw
                Continue Do
L571:
                nextQw = 393
                GoTo L570
L572:
                ' A miss goes through state 14 to L576 and then through 502 and 318.
                If hash3 <> 2202878094UI Then GoTo L574
                Dim nextQx As Integer = 657
L573:
                state = nextQx
                Continue Do
L574:
                nextQx = 14
                GoTo L573
L575:
                ' Comparison for 2202878094, the bound of the first component split.
                Dim matchQy As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677325, ownerType, 0), False, "ʆ"c, 666) = 0
                GoTo L577
L576:
                matchQy = False
L577:
                condDj = matchQy
                If Not condDj Then GoTo L579
                Dim nextQz As Integer = 391
L578:
                state = nextQz
                Continue Do
L579:
                nextQz = 502
                GoTo L578
L580:
                command = z1Y.a6D.Lx4("˱"c, 640)
                state = 502
                Continue Do
L581:
                state = 318
                Continue Do
L582:
                ' Leaf for 2073626595, passing z1Y.a6D.q6Q. Its result is read at L583 through
                ' state 30.
                condDk = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677338, GetType(z1Y.a6D.q6Q), 6), False, "͇"c, 859) = 0
                state = 30
                Continue Do
L583:
                If Not condDk Then GoTo L585
                Dim nextRa As Integer = 602
L584:
                state = nextRa
                Continue Do
L585:
                nextRa = 318
                GoTo L584
L586:
                command = z1Y.a6D.Lx4("˼"c, 654)
                state = 318
                Continue Do
L587:
                state = 669
                Continue Do
L588:
                ' Upper component half (above 2202878094): up to 2992274423 goes to L591, larger
                ' values to L663.
                condDl = hash3 <= 2992274423UI
                If Not condDl Then GoTo L590
                Dim nextRb As Integer = 281
L589:
                state = nextRb
                Continue Do
L590:
                nextRb = 225
                GoTo L589
L591:
                ' Up to 2268614786 goes to L594. 2268614787 to 2992274423 goes to L622.
                condDm = hash3 <= 2268614786UI
                If Not condDm Then GoTo L593
                Dim nextRc As Integer = 525
L592:
                state = nextRc
                Continue Do
L593:
                nextRc = 846
                GoTo L592
L594:
                ' 2203084690 goes to L616 and 2206322870 to L610. Both lie just above the
                ' 2202878094 split.
                condDn = Not (hash3 = 2203084690UI)
                If Not condDn Then GoTo L596
                Dim nextRd As Integer = 366
L595:
                state = nextRd
                Continue Do
L596:
                nextRd = 93
                GoTo L595
L597:
                ' Equality with 2206322870 goes through state 264 to L610. Others reach the
                ' 2268614786 test.
                condDo = Not (hash3 = 2206322870UI)
                If Not condDo Then GoTo L599
                Dim nextRe As Integer = 414
L598:
                state = nextRe
                Continue Do
L599:
                nextRe = 264
                GoTo L598
L600:
                ' A miss passes 809, 732, 824, 683 and 29 to state 669.
                If hash3 <> 2268614786UI Then GoTo L602
                Dim nextRf As Integer = 709
L601:
                state = nextRf
                Continue Do
L602:
                nextRf = 809
                GoTo L601
L603:
                ' Comparison for 2268614786, using ownerType.
                Dim matchRg As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677353, ownerType, 1), False, "Ȍ"c, 528) = 0
                GoTo L605
L604:
                matchRg = False
L605:
                condDp = matchRg
                If Not condDp Then GoTo L607
                Dim nextRh As Integer = 44
L606:
                state = nextRh
                Continue Do
L607:
                nextRh = 732
                GoTo L606
L608:
                command = z1Y.a6D.Lx4("Ĥ"c, 343)
                state = 732
                Continue Do
L609:
                state = 824
                Continue Do
L610:
                ' Leaf for 2206322870. Its result is read at L611 through state 715.
                condDq = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677361, ownerType, 6), False, ChrW(&H93), 143) = 0
                state = 715
                Continue Do
L611:
                If Not condDq Then GoTo L613
                Dim nextRi As Integer = 374
L612:
                state = nextRi
                Continue Do
L613:
                nextRi = 824
                GoTo L612
L614:
                command = z1Y.a6D.Lx4("ʥ"c, 721)
                state = 824
                Continue Do
L615:
                state = 683
                Continue Do
L616:
                ' Leaf for 2203084690, passing the fixed type z1Y.a6D. Its result is read at L617
                ' through state 597.
                condDr = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677251, GetType(z1Y.a6D), 5), False, "ˉ"c, 725) = 0
                state = 597
                Continue Do
L617:
                If Not condDr Then GoTo L619
                Dim nextRj As Integer = 573
L618:
                state = nextRj
                Continue Do
L619:
                nextRj = 683
                GoTo L618
L620:
                command = z1Y.a6D.Lx4("ģ"c, 342)
                state = 683
                Continue Do
L621:
                state = 29
                Continue Do
L622:
                ' 2268614787 to 2992274423: up to 2661399042 goes to L625, the rest to L644.
                condDs = hash3 <= 2661399042UI
                If Not condDs Then GoTo L624
                Dim nextRk As Integer = 249
L623:
                state = nextRk
                Continue Do
L624:
                nextRk = 200
                GoTo L623
L625:
                ' 2416166293 goes to L638 (state 386). Others reach the 2661399042 test.
                condDt = Not (hash3 = 2416166293UI)
                If Not condDt Then GoTo L627
                Dim nextRl As Integer = 760
L626:
                state = nextRl
                Continue Do
L627:
                nextRl = 386
                GoTo L626
L628:
                ' Equality with 2661399042 goes to its comparison at L631 through state 147. A
                ' miss takes its next state from byte 367 of stateTableA plus 248.
                If hash3 <> 2661399042UI Then GoTo L630
                Dim nextRm As Integer = 147
L629:
                state = nextRm
                Continue Do
L630:
                nextRm = stateTableA(367) + 248
                GoTo L629
L631:
                ' Comparison for 2661399042, passing Yd9.Mn9. Both outcomes meet at state 397 and
                ' then go through 624 and 29.
                Dim matchRn As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677269, GetType(Yd9.Mn9), 2), False, "ǹ"c, 485) = 0
                GoTo L633
L632:
                matchRn = False
L633:
                condDu = matchRn
                If Not condDu Then GoTo L635
                Dim nextRo As Integer = 269
L634:
                state = nextRo
                Continue Do
L635:
                nextRo = 397
                GoTo L634
L636:
                command = z1Y.a6D.Lx4("·"c, 193)
                state = 397
                Continue Do
L637:
                state = 624
                Continue Do
L638:
                ' Leaf for 2416166293. Its result is read at L639 through state 588.
                condDv = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677283, ownerType, 8), False, "Ï"c, 211) = 0
                state = 588
                Continue Do
L639:
                If Not condDv Then GoTo L641
                Dim nextRp As Integer = 827
L640:
                state = nextRp
                Continue Do
L641:
                nextRp = 624
                GoTo L640
L642:
                command = z1Y.a6D.Lx4(ChrW(&H81), 246)
                state = 624
                Continue Do
L643:
                state = 29
                Continue Do
L644:
                ' 2661399043 to 2992274423: 2741144449 goes to L657, and other hashes reach the
                ' range-top test at L647.
                condDw = Not (hash3 = 2741144449UI)
                If Not condDw Then GoTo L646
                Dim nextRq As Integer = 52
L645:
                state = nextRq
                Continue Do
L646:
                nextRq = 254
                GoTo L645
L647:
                ' A miss goes through state 628 to L651 and leaves with matchRs False through
                ' state 313.
                If hash3 <> 2992274423UI Then GoTo L649
                Dim nextRr As Integer = 297
L648:
                state = nextRr
                Continue Do
L649:
                nextRr = 628
                GoTo L648
L650:
                ' Comparison for 2992274423. On a match the next state is byte 165 of stateTableB
                ' plus 408; a miss goes to state 313.
                Dim matchRs As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677284, GetType(Bm82.Yb1w), 4), False, "ƽ"c, 417) = 0
                GoTo L652
L651:
                matchRs = False
L652:
                condDx = matchRs
                If Not condDx Then GoTo L654
                Dim nextRt As Integer = stateTableB(165) + 408
L653:
                state = nextRt
                Continue Do
L654:
                nextRt = 313
                GoTo L653
L655:
                command = z1Y.a6D.Lx4("ɱ"c, 521)
                state = 313
                Continue Do
L656:
                state = 29
                Continue Do
L657:
                ' Leaf for 2741144449. Its char argument is ChrW(0), and its result is read at
                ' L658 through state 167.
                condDy = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677298, GetType(b0D.a5H), 2), False, ChrW(0), 28) = 0
                state = 167
                Continue Do
L658:
                If Not condDy Then GoTo L660
                Dim nextRu As Integer = 785
L659:
                state = nextRu
                Continue Do
L660:
                nextRu = 29
                GoTo L659
L661:
                command = z1Y.a6D.Lx4("Ƞ"c, 601)
                state = 29
                Continue Do
L662:
                state = 669
                Continue Do
L663:
                ' Above 2992274423: up to 3443120628 goes to L666, larger values to L694.
                condDz = hash3 <= 3443120628UI
                If Not condDz Then GoTo L665
                Dim nextRv As Integer = 247
L664:
                state = nextRv
                Continue Do
L665:
                nextRv = 302
                GoTo L664
L666:
                ' 3234972462 goes to L688 (state 438). Others continue at L669.
                condEa = Not (hash3 = 3234972462UI)
                If Not condEa Then GoTo L668
                Dim nextRw As Integer = 164
L667:
                state = nextRw
                Continue Do
L668:
                nextRw = 438
                GoTo L667
L669:
                ' Equality with 3437141537 takes its next state from byte 294 of stateTableB plus
                ' 506. Other hashes go to the 3443120628 test at L672.
                condEb = Not (hash3 = 3437141537UI)
                If Not condEb Then GoTo L671
                Dim nextRx As Integer = 296
L670:
                state = nextRx
                Continue Do
L671:
                nextRx = stateTableB(294) + 506
                GoTo L670
L672:
                ' A miss goes through state 246 and then 59, 356, 402 and 669.
                If hash3 <> 3443120628UI Then GoTo L674
                Dim nextRy As Integer = 517
L673:
                state = nextRy
                Continue Do
L674:
                nextRy = 246
                GoTo L673
L675:
                ' Comparison for 3443120628, using ownerType.
                Dim matchRz As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677212, ownerType, 6), False, "ƾ"c, 418) = 0
                GoTo L677
L676:
                matchRz = False
L677:
                condEc = matchRz
                If Not condEc Then GoTo L679
                Dim nextSa As Integer = 723
L678:
                state = nextSa
                Continue Do
L679:
                nextSa = 59
                GoTo L678
L680:
                command = z1Y.a6D.Lx4("Ν"c, 999)
                state = 59
                Continue Do
L681:
                state = 356
                Continue Do
L682:
                ' Comparison whose result is read at L683 through state 20, passing Bm82.Yb1w. A
                ' match stores at L686.
                condEd = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677221, GetType(Bm82.Yb1w), 3), False, ")"c, 53) = 0
                state = 20
                Continue Do
L683:
                If Not condEd Then GoTo L685
                Dim nextSb As Integer = 405
L684:
                state = nextSb
                Continue Do
L685:
                nextSb = 356
                GoTo L684
L686:
                command = z1Y.a6D.Lx4("͚"c, 801)
                state = 356
                Continue Do
L687:
                state = 402
                Continue Do
L688:
                ' Leaf for 3234972462. Its result is read at L689 through state 194.
                condEe = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677245, ownerType, 5), False, "ϱ"c, 1005) = 0
                state = 194
                Continue Do
L689:
                If Not condEe Then GoTo L691
                Dim nextSc As Integer = 678
L690:
                state = nextSc
                Continue Do
L691:
                nextSc = 402
                GoTo L690
L692:
                command = z1Y.a6D.Lx4("ı"c, 333)
                state = 402
                Continue Do
L693:
                state = 669
                Continue Do
L694:
                ' Above 3443120628: up to 3826128355 goes to L697, larger values to L716.
                condEf = hash3 <= 3826128355UI
                If Not condEf Then GoTo L696
                Dim nextSd As Integer = 751
L695:
                state = nextSd
                Continue Do
L696:
                nextSd = 109
                GoTo L695
L697:
                ' 3636810379 goes to L710 (state 537). Others reach the 3826128355 test.
                condEg = Not (hash3 = 3636810379UI)
                If Not condEg Then GoTo L699
                Dim nextSe As Integer = 158
L698:
                state = nextSe
                Continue Do
L699:
                nextSe = 537
                GoTo L698
L700:
                ' A miss goes through state 309 and then 443, 212 and 669.
                If hash3 <> 3826128355UI Then GoTo L702
                Dim nextSf As Integer = 835
L701:
                state = nextSf
                Continue Do
L702:
                nextSf = 309
                GoTo L701
L703:
                ' Comparison for 3826128355, using ownerType.
                Dim matchSg As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676619, ownerType, 7), False, "Đ"c, 268) = 0
                GoTo L705
L704:
                matchSg = False
L705:
                condEh = matchSg
                If Not condEh Then GoTo L707
                Dim nextSh As Integer = 11
L706:
                state = nextSh
                Continue Do
L707:
                nextSh = 443
                GoTo L706
L708:
                command = z1Y.a6D.Lx4("ˢ"c, 671)
                state = 443
                Continue Do
L709:
                state = 212
                Continue Do
L710:
                ' Leaf for 3636810379, passing Mq9c.w9MF.Qe18. Its result is read at L711 through
                ' state 668.
                condEi = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676632, GetType(Mq9c.w9MF.Qe18), 2), False, "ñ"c, 237) = 0
                state = 668
                Continue Do
L711:
                If Not condEi Then GoTo L713
                Dim nextSi As Integer = 280
L712:
                state = nextSi
                Continue Do
L713:
                nextSi = 212
                GoTo L712
L714:
                command = z1Y.a6D.Lx4(ChrW(&H1C), 98)
                state = 212
                Continue Do
L715:
                state = 669
                Continue Do
L716:
                ' Top component range: 3946934737 goes to L729 (state 148), and 4251627798 is
                ' tested at L719. Anything else, such as 4000000000, leaves through state 707.
                condEj = Not (hash3 = 3946934737UI)
                If Not condEj Then GoTo L718
                Dim nextSj As Integer = 449
L717:
                state = nextSj
                Continue Do
L718:
                nextSj = 148
                GoTo L717
L719:
                ' 4251627798 is the largest component hash, so no range test is needed above it.
                If hash3 <> 4251627798UI Then GoTo L721
                Dim nextSk As Integer = 813
L720:
                state = nextSk
                Continue Do
L721:
                nextSk = 707
                GoTo L720
L722:
                ' Comparison for 4251627798. A match stores at L727 and rejoins at state 480.
                Dim matchSl As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676650, ownerType, 1), False, "ʫ"c, 695) = 0
                GoTo L724
L723:
                matchSl = False
L724:
                condEk = matchSl
                If Not condEk Then GoTo L726
                Dim nextSm As Integer = 255
L725:
                state = nextSm
                Continue Do
L726:
                nextSm = 480
                GoTo L725
L727:
                command = z1Y.a6D.Lx4(ChrW(&H8), 119)
                state = 480
                Continue Do
L728:
                state = 669
                Continue Do
L729:
                ' Leaf for 3946934737. Its result is read at L730 through state 429, and a match
                ' stores at L733 and goes straight to state 669.
                condEl = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676667, ownerType, 5), False, "ʚ"c, 646) = 0
                state = 429
                Continue Do
L730:
                If Not condEl Then GoTo L732
                Dim nextSn As Integer = 304
L731:
                state = nextSn
                Continue Do
L732:
                nextSn = 669
                GoTo L731
L733:
                command = z1Y.a6D.Lx4("ģ"c, 419)
                state = 669
                Continue Do
L734:
                ' Component exit: state 121 leads to the editing group's entry test.
                state = 121
                Continue Do
L735:
                ' Editing entry. A matching owner reaches L744 through state 43. Any other owner
                ' goes through state 114 to check the current command.
                If ownerType Is GetType(System.Windows.Documents.EditingCommands) Then GoTo L737
                Dim nextSo As Integer = 114
L736:
                state = nextSo
                Continue Do
L737:
                nextSo = 43
                GoTo L736
L738:
                ' A command already found makes this group skip (state 293 to L742). Otherwise
                ' state 110 leaves the decision to searchAll.
                If TypeOf command Is RoutedUICommand Then GoTo L740
                Dim nextSp As Integer = 110
L739:
                state = nextSp
                Continue Do
L740:
                nextSp = 293
                GoTo L739
L741:
                Dim matchSq As Boolean = searchAll
                GoTo L743
L742:
                matchSq = False
L743:
                GoTo L745
L744:
                matchSq = True
L745:
                condEm = matchSq
                ' True starts the editing search at L748 (state 15). False goes through state 310
                ' to the media group at L1371.
                If Not condEm Then GoTo L747
                Dim nextSr As Integer = 15
L746:
                state = nextSr
                Continue Do
L747:
                nextSr = 310
                GoTo L746
L748:
                ' The editing tree is the largest, ending in fifty-eight exact values.
                hash4 = NameHash(commandName)
                ' Top split at 1456824652: lower hashes go to L751 through state 28. Higher ones
                ' take their next state from byte 98 of stateTableA plus 467.
                condEo = hash4 <= 1456824652UI
                If Not condEo Then GoTo L750
                Dim nextSs As Integer = 28
L749:
                state = nextSs
                Continue Do
L750:
                nextSs = stateTableA(98) + 467
                GoTo L749
L751:
                ' Up to 929554750 goes to L754 (state 344). 929554751 to 1456824652 goes to L901
                ' (state 245).
                condEp = hash4 <= 929554750UI
                If Not condEp Then GoTo L753
                Dim nextSt As Integer = 344
L752:
                state = nextSt
                Continue Do
L753:
                nextSt = 245
                GoTo L752
L754:
                ' Up to 353553245 goes to L757. The rest of the low range goes to L829 (state
                ' 501).
                condEq = hash4 <= 353553245UI
                If Not condEq Then GoTo L756
                Dim nextSu As Integer = 242
L755:
                state = nextSu
                Continue Do
L756:
                nextSu = 501
                GoTo L755
L757:
                ' Up to 134514920 holds 6550418, 92031823 and 134514920 (L760). 134514921 to
                ' 353553245 goes to L788.
                condEr = hash4 <= 134514920UI
                If Not condEr Then GoTo L759
                Dim nextSv As Integer = 576
L758:
                state = nextSv
                Continue Do
L759:
                nextSv = 84
                GoTo L758
L760:
                ' 6550418, the smallest editing hash, goes to L782 through state 640. Others
                ' continue at L763.
                condEs = Not (hash4 = 6550418UI)
                If Not condEs Then GoTo L762
                Dim nextSw As Integer = 460
L761:
                state = nextSw
                Continue Do
L762:
                nextSw = 640
                GoTo L761
L763:
                ' 92031823 goes to L776 (state 133). Others reach the 134514920 test.
                condEt = Not (hash4 = 92031823UI)
                If Not condEt Then GoTo L765
                Dim nextSx As Integer = 703
L764:
                state = nextSx
                Continue Do
L765:
                nextSx = 133
                GoTo L764
L766:
                ' A miss passes 71, 78, 218, 8, 253, 16, 217, 701 and 310 on its way to the media
                ' entry.
                If hash4 <> 134514920UI Then GoTo L768
                Dim nextSy As Integer = 557
L767:
                state = nextSy
                Continue Do
L768:
                nextSy = 71
                GoTo L767
L769:
                ' Comparison for 134514920, passing Mq9c.w9MF.Qe18.
                Dim matchSz As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676662, GetType(Mq9c.w9MF.Qe18), 6), False, "Ņ"c, 345) = 0
                GoTo L771
L770:
                matchSz = False
L771:
                condEu = matchSz
                If Not condEu Then GoTo L773
                Dim nextTa As Integer = 629
L772:
                state = nextTa
                Continue Do
L773:
                nextTa = 78
                GoTo L772
L774:
                command = z1Y.a6D.Lx4("ϒ"c, 851)
                state = 78
                Continue Do
L775:
                state = 218
                Continue Do
L776:
                ' Leaf for 92031823. Its result is read at L777 through state 191.
                condEv = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676570, ownerType, 0), False, "G"c, 91) = 0
                state = 191
                Continue Do
L777:
                If Not condEv Then GoTo L779
                Dim nextTb As Integer = 6
L778:
                state = nextTb
                Continue Do
L779:
                nextTb = 218
                GoTo L778
L780:
                command = z1Y.a6D.Lx4("y"c, 251)
                state = 218
                Continue Do
L781:
                state = 8
                Continue Do
L782:
                ' Leaf for 6550418, passing Za2.Sq4. Its result is read at L783, and a match
                ' stores at L786.
                condEw = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676590, GetType(Za2.Sq4), 8), False, "ȳ"c, 559) = 0
                state = 783
                Continue Do
L783:
                If Not condEw Then GoTo L785
                Dim nextTc As Integer = 801
L784:
                state = nextTc
                Continue Do
L785:
                nextTc = 8
                GoTo L784
L786:
                command = z1Y.a6D.Lx4(ChrW(&H341), 962)
                state = 8
                Continue Do
L787:
                state = 253
                Continue Do
L788:
                ' 134514921 to 353553245: up to 276554291 goes to L791, the rest to L810.
                condEx = hash4 <= 276554291UI
                If Not condEx Then GoTo L790
                Dim nextTd As Integer = 115
L789:
                state = nextTd
                Continue Do
L790:
                nextTd = 442
                GoTo L789
L791:
                ' 196655289 goes to L804 (state 585). Others reach the 276554291 test.
                condEy = Not (hash4 = 196655289UI)
                If Not condEy Then GoTo L793
                Dim nextTe As Integer = 376
L792:
                state = nextTe
                Continue Do
L793:
                nextTe = 585
                GoTo L792
L794:
                ' A miss leaves through states 803, 291, 18 and 253.
                If hash4 <> 276554291UI Then GoTo L796
                Dim nextTf As Integer = 755
L795:
                state = nextTf
                Continue Do
L796:
                nextTf = 803
                GoTo L795
L797:
                ' Comparison for 276554291, passing r0Y.c0Z.
                Dim matchTg As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676597, GetType(r0Y.c0Z), 5), False, ChrW(&H7F), 99) = 0
                GoTo L799
L798:
                matchTg = False
L799:
                condEz = matchTg
                If Not condEz Then GoTo L801
                Dim nextTh As Integer = 174
L800:
                state = nextTh
                Continue Do
L801:
                nextTh = 291
                GoTo L800
L802:
                command = z1Y.a6D.Lx4("o"c, 235)
                state = 291
                Continue Do
L803:
                state = 18
                Continue Do
L804:
                ' Leaf for 196655289. Its result is read at L805 through state 829.
                condFa = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676483, ownerType, 1), False, "Û"c, 199) = 0
                state = 829
                Continue Do
L805:
                If Not condFa Then GoTo L807
                Dim nextTi As Integer = 106
L806:
                state = nextTi
                Continue Do
L807:
                nextTi = 18
                GoTo L806
L808:
                command = z1Y.a6D.Lx4("Υ"c, 800)
                state = 18
                Continue Do
L809:
                state = 253
                Continue Do
L810:
                ' 350932241 goes to L823 (state 303). Otherwise only 353553245 is left in this
                ' range.
                condFb = Not (hash4 = 350932241UI)
                If Not condFb Then GoTo L812
                Dim nextTj As Integer = 266
L811:
                state = nextTj
                Continue Do
L812:
                nextTj = 303
                GoTo L811
L813:
                ' A miss sets matchTl False at L817 and reaches state 135, whose block L822
                ' computes its next state from byte 352 of stateTableA plus 141.
                If hash4 <> 353553245UI Then GoTo L815
                Dim nextTk As Integer = 31
L814:
                state = nextTk
                Continue Do
L815:
                nextTk = 830
                GoTo L814
L816:
                ' Comparison for 353553245. A match stores at L821 and also continues at state
                ' 135.
                Dim matchTl As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676527, ownerType, 3), False, "Ƈ"c, 411) = 0
                GoTo L818
L817:
                matchTl = False
L818:
                condFc = matchTl
                If Not condFc Then GoTo L820
                Dim nextTm As Integer = 767
L819:
                state = nextTm
                Continue Do
L820:
                nextTm = 135
                GoTo L819
L821:
                command = z1Y.a6D.Lx4("͗"c, 977)
                state = 135
                Continue Do
L822:
                state = stateTableA(352) + 141
                Continue Do
L823:
                ' Leaf for 350932241. Its result is read at L824 through state 94.
                condFd = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676543, ownerType, 6), False, "͋"c, 855) = 0
                state = 94
                Continue Do
L824:
                If Not condFd Then GoTo L826
                Dim nextTn As Integer = 108
L825:
                state = nextTn
                Continue Do
L826:
                nextTn = 253
                GoTo L825
L827:
                command = z1Y.a6D.Lx4("·"c, 48)
                state = 253
                Continue Do
L828:
                state = 16
                Continue Do
L829:
                ' 353553246 to 929554750: up to 609883339 goes to L832, the rest to L860.
                condFe = hash4 <= 609883339UI
                If Not condFe Then GoTo L831
                Dim nextTo As Integer = 432
L830:
                state = nextTo
                Continue Do
L831:
                nextTo = 601
                GoTo L830
L832:
                ' 431548863 goes to L854 (state 407). Others continue at L835.
                condFf = Not (hash4 = 431548863UI)
                If Not condFf Then GoTo L834
                Dim nextTp As Integer = 75
L833:
                state = nextTp
                Continue Do
L834:
                nextTp = 407
                GoTo L833
L835:
                ' 491795117 goes to L848 (state 620). Others reach the 609883339 test.
                condFg = Not (hash4 = 491795117UI)
                If Not condFg Then GoTo L837
                Dim nextTq As Integer = 553
L836:
                state = nextTq
                Continue Do
L837:
                nextTq = 620
                GoTo L836
L838:
                ' A miss reaches state 169, whose block L847 takes its next state from byte 402 of
                ' stateTableA plus 377.
                If hash4 <> 609883339UI Then GoTo L840
                Dim nextTr As Integer = 433
L839:
                state = nextTr
                Continue Do
L840:
                nextTr = 32
                GoTo L839
L841:
                ' Comparison for 609883339. A match stores at L846 and continues at the same state
                ' 169.
                Dim matchTs As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676429, ownerType, 1), False, "ϲ"c, 1006) = 0
                GoTo L843
L842:
                matchTs = False
L843:
                condFh = matchTs
                If Not condFh Then GoTo L845
                Dim nextTt As Integer = 54
L844:
                state = nextTt
                Continue Do
L845:
                nextTt = 169
                GoTo L844
L846:
                command = z1Y.a6D.Lx4("Ƅ"c, 268)
                state = 169
                Continue Do
L847:
                state = stateTableA(402) + 377
                Continue Do
L848:
                ' Leaf for 491795117. Its result is read at L849, and both outcomes go to state
                ' 437 and then to 38 and 16.
                condFi = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676441, ownerType, 2), False, "Ǖ"c, 457) = 0
                state = 258
                Continue Do
L849:
                If Not condFi Then GoTo L851
                Dim nextTu As Integer = 159
L850:
                state = nextTu
                Continue Do
L851:
                nextTu = 437
                GoTo L850
L852:
                command = z1Y.a6D.Lx4("Q"c, 216)
                state = 437
                Continue Do
L853:
                state = 38
                Continue Do
L854:
                ' Leaf for 431548863. Its result is read at L855 through state 606.
                condFj = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676457, ownerType, 5), False, "e"c, 121) = 0
                state = 606
                Continue Do
L855:
                If Not condFj Then GoTo L857
                Dim nextTv As Integer = 838
L856:
                state = nextTv
                Continue Do
L857:
                nextTv = 38
                GoTo L856
L858:
                command = z1Y.a6D.Lx4("$"c, 174)
                state = 38
                Continue Do
L859:
                state = 16
                Continue Do
L860:
                ' 609883340 to 929554750: up to 753595231 goes to L863, the rest to L882.
                condFk = hash4 <= 753595231UI
                If Not condFk Then GoTo L862
                Dim nextTw As Integer = 471
L861:
                state = nextTw
                Continue Do
L862:
                nextTw = 658
                GoTo L861
L863:
                ' 633915319 goes to L876 (state 724). Others reach the 753595231 test.
                condFl = Not (hash4 = 633915319UI)
                If Not condFl Then GoTo L865
                Dim nextTx As Integer = 377
L864:
                state = nextTx
                Continue Do
L865:
                nextTx = 724
                GoTo L864
L866:
                ' A miss goes through state 542 and then 470, 186 and 16.
                If hash4 <> 753595231UI Then GoTo L868
                Dim nextTy As Integer = 87
L867:
                state = nextTy
                Continue Do
L868:
                nextTy = 542
                GoTo L867
L869:
                ' Comparison for 753595231. A match stores at L874 and rejoins at state 470.
                Dim matchTz As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676474, ownerType, 0), False, "ɨ"c, 628) = 0
                GoTo L871
L870:
                matchTz = False
L871:
                condFm = matchTz
                If Not condFm Then GoTo L873
                Dim nextUa As Integer = 328
L872:
                state = nextUa
                Continue Do
L873:
                nextUa = 470
                GoTo L872
L874:
                command = z1Y.a6D.Lx4("˪"c, 609)
                state = 470
                Continue Do
L875:
                state = 186
                Continue Do
L876:
                ' Leaf for 633915319. Its result is read at L877 through state 680, and the
                ' candidate at L880 is built with 0 as its second argument.
                condFn = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676878, ownerType, 7), False, "ý"c, 225) = 0
                state = 680
                Continue Do
L877:
                If Not condFn Then GoTo L879
                Dim nextUb As Integer = 383
L878:
                state = nextUb
                Continue Do
L879:
                nextUb = 186
                GoTo L878
L880:
                command = z1Y.a6D.Lx4(ChrW(&H8C), 0)
                state = 186
                Continue Do
L881:
                state = 16
                Continue Do
L882:
                ' 884091699 goes to L895 (state 436). Others reach the test for 929554750, the
                ' bound of the second editing split.
                condFo = Not (hash4 = 884091699UI)
                If Not condFo Then GoTo L884
                Dim nextUc As Integer = 737
L883:
                state = nextUc
                Continue Do
L884:
                nextUc = 436
                GoTo L883
L885:
                ' A miss goes through states 195, 112 and 16.
                If hash4 <> 929554750UI Then GoTo L887
                Dim nextUd As Integer = 679
L886:
                state = nextUd
                Continue Do
L887:
                nextUd = 195
                GoTo L886
L888:
                ' Comparison for 929554750. A match stores at L893 and rejoins at state 112.
                Dim matchUe As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676884, ownerType, 2), False, "ϋ"c, 983) = 0
                GoTo L890
L889:
                matchUe = False
L890:
                condFp = matchUe
                If Not condFp Then GoTo L892
                Dim nextUf As Integer = 717
L891:
                state = nextUf
                Continue Do
L892:
                nextUf = 112
                GoTo L891
L893:
                command = z1Y.a6D.Lx4("ȧ"c, 682)
                state = 112
                Continue Do
L894:
                state = 16
                Continue Do
L895:
                ' Leaf for 884091699. Its result is read at L896 through state 711, and a match
                ' stores and goes straight to state 16.
                condFq = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676897, ownerType, 6), False, "ˠ"c, 764) = 0
                state = 711
                Continue Do
L896:
                If Not condFq Then GoTo L898
                Dim nextUg As Integer = 349
L897:
                state = nextUg
                Continue Do
L898:
                nextUg = 16
                GoTo L897
L899:
                command = z1Y.a6D.Lx4("d"c, 234)
                state = 16
                Continue Do
L900:
                ' Forwarding toward the exit: 217, then 701 and 310.
                state = 217
                Continue Do
L901:
                ' 929554751 to 1456824652: up to 1174918967 goes to L904, the rest to L976 (state
                ' 336).
                condFr = hash4 <= 1174918967UI
                If Not condFr Then GoTo L903
                Dim nextUh As Integer = 276
L902:
                state = nextUh
                Continue Do
L903:
                nextUh = 336
                GoTo L902
L904:
                ' Up to 1039962798 goes to L907, which has three values. The rest of the range
                ' goes to L935.
                condFs = hash4 <= 1039962798UI
                If Not condFs Then GoTo L906
                Dim nextUi As Integer = 704
L905:
                state = nextUi
                Continue Do
L906:
                nextUi = 272
                GoTo L905
L907:
                ' 958908509 goes to L929 (state 453) and 1022379450 to L923. Otherwise the
                ' 1039962798 test at L913 follows.
                condFt = Not (hash4 = 958908509UI)
                If Not condFt Then GoTo L909
                Dim nextUj As Integer = 793
L908:
                state = nextUj
                Continue Do
L909:
                nextUj = 453
                GoTo L908
L910:
                ' Equality with 1022379450 goes through state 241 to L923. Other hashes reach
                ' L913.
                condFu = Not (hash4 = 1022379450UI)
                If Not condFu Then GoTo L912
                Dim nextUk As Integer = 74
L911:
                state = nextUk
                Continue Do
L912:
                nextUk = 241
                GoTo L911
L913:
                ' A miss follows 406, 39, 215 and 781 to the block L934, whose next state is byte
                ' 196 of stateTableB plus 307.
                If hash4 <> 1039962798UI Then GoTo L915
                Dim nextUl As Integer = 4
L914:
                state = nextUl
                Continue Do
L915:
                nextUl = 406
                GoTo L914
L916:
                ' Comparison for 1039962798, passing z1Y.a6D.
                Dim matchUm As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676912, GetType(z1Y.a6D), 8), False, "ǰ"c, 492) = 0
                GoTo L918
L917:
                matchUm = False
L918:
                condFv = matchUm
                If Not condFv Then GoTo L920
                Dim nextUn As Integer = 189
L919:
                state = nextUn
                Continue Do
L920:
                nextUn = 39
                GoTo L919
L921:
                command = z1Y.a6D.Lx4("τ"c, 843)
                state = 39
                Continue Do
L922:
                state = 215
                Continue Do
L923:
                ' Leaf for 1022379450. Its result is read at L924 through state 828.
                condFw = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676801, ownerType, 0), False, "ɲ"c, 622) = 0
                state = 828
                Continue Do
L924:
                If Not condFw Then GoTo L926
                Dim nextUo As Integer = 747
L925:
                state = nextUo
                Continue Do
L926:
                nextUo = 215
                GoTo L925
L927:
                command = z1Y.a6D.Lx4("̔"c, 900)
                state = 215
                Continue Do
L928:
                state = 781
                Continue Do
L929:
                ' Leaf for 958908509, passing b0D.a5H. Its result is read at L930 through state
                ' 80, and both outcomes reach state 781.
                condFx = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676847, GetType(b0D.a5H), 0), False, "w"c, 107) = 0
                state = 80
                Continue Do
L930:
                If Not condFx Then GoTo L932
                Dim nextUp As Integer = 665
L931:
                state = nextUp
                Continue Do
L932:
                nextUp = 781
                GoTo L931
L933:
                command = z1Y.a6D.Lx4("͝"c, 972)
                state = 781
                Continue Do
L934:
                state = stateTableB(196) + 307
                Continue Do
L935:
                ' 1039962799 to 1174918967: up to 1064605435 goes to L938, the rest to L957.
                condFy = hash4 <= 1064605435UI
                If Not condFy Then GoTo L937
                Dim nextUq As Integer = 279
L936:
                state = nextUq
                Continue Do
L937:
                nextUq = 677
                GoTo L936
L938:
                ' 1062001812 goes to L951 (state 27). Others reach the 1064605435 test.
                condFz = Not (hash4 = 1062001812UI)
                If Not condFz Then GoTo L940
                Dim nextUr As Integer = 773
L939:
                state = nextUr
                Continue Do
L940:
                nextUr = 27
                GoTo L939
L941:
                ' Equality goes through state 555 to the comparison. A miss reaches L945, and a
                ' failed match there takes its next state from byte 272 of stateTableA plus 382.
                If hash4 <> 1064605435UI Then GoTo L943
                Dim nextUs As Integer = 555
L942:
                state = nextUs
                Continue Do
L943:
                nextUs = 17
                GoTo L942
L944:
                ' Comparison for 1064605435. A match goes through state 129 to L949.
                Dim matchUt As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676862, ownerType, 7), False, "±"c, 173) = 0
                GoTo L946
L945:
                matchUt = False
L946:
                condGa = matchUt
                If Not condGa Then GoTo L948
                Dim nextUu As Integer = 129
L947:
                state = nextUu
                Continue Do
L948:
                nextUu = stateTableA(272) + 382
                GoTo L947
L949:
                ' After storing, state 513 leads on through 235 and 350 to 217.
                command = z1Y.a6D.Lx4("Ϋ"c, 825)
                state = 513
                Continue Do
L950:
                state = 235
                Continue Do
L951:
                ' Leaf for 1062001812, passing c8DR.z2Z3. Its result is read at L952 through state
                ' 486.
                condGb = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676736, GetType(c8DR.z2Z3), 7), False, "k"c, 119) = 0
                state = 486
                Continue Do
L952:
                If Not condGb Then GoTo L954
                Dim nextUv As Integer = 45
L953:
                state = nextUv
                Continue Do
L954:
                nextUv = 235
                GoTo L953
L955:
                command = z1Y.a6D.Lx4("ɶ"c, 741)
                state = 235
                Continue Do
L956:
                state = 350
                Continue Do
L957:
                ' 1162077842 goes to L970 (state 812). Others reach the 1174918967 test.
                condGc = Not (hash4 = 1162077842UI)
                If Not condGc Then GoTo L959
                Dim nextUw As Integer = 774
L958:
                state = nextUw
                Continue Do
L959:
                nextUw = 812
                GoTo L958
L960:
                ' A miss goes through 173, 684, 350 and 217.
                If hash4 <> 1174918967UI Then GoTo L962
                Dim nextUx As Integer = 485
L961:
                state = nextUx
                Continue Do
L962:
                nextUx = 173
                GoTo L961
L963:
                ' Comparison for 1174918967. A match stores at L968 and rejoins at state 684.
                Dim matchUy As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676765, ownerType, 7), False, "ɍ"c, 593) = 0
                GoTo L965
L964:
                matchUy = False
L965:
                condGd = matchUy
                If Not condGd Then GoTo L967
                Dim nextUz As Integer = 227
L966:
                state = nextUz
                Continue Do
L967:
                nextUz = 684
                GoTo L966
L968:
                command = z1Y.a6D.Lx4("ɏ"c, 731)
                state = 684
                Continue Do
L969:
                state = 350
                Continue Do
L970:
                ' Leaf for 1162077842, passing r0Y.c0Z. Its result is read at L971 through state
                ' 497.
                condGe = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676774, GetType(r0Y.c0Z), 4), False, "'"c, 59) = 0
                state = 497
                Continue Do
L971:
                If Not condGe Then GoTo L973
                Dim nextVa As Integer = 758
L972:
                state = nextVa
                Continue Do
L973:
                nextVa = 350
                GoTo L972
L974:
                command = z1Y.a6D.Lx4("Ʒ"c, 290)
                state = 350
                Continue Do
L975:
                state = 217
                Continue Do
L976:
                ' 1174918968 to 1456824652: up to 1311677763 goes to L979, the rest to L1020
                ' (state 181).
                condGf = hash4 <= 1311677763UI
                If Not condGf Then GoTo L978
                Dim nextVb As Integer = 168
L977:
                state = nextVb
                Continue Do
L978:
                nextVb = 181
                GoTo L977
L979:
                ' Up to 1222232209 goes to L982, otherwise to L1001.
                condGg = hash4 <= 1222232209UI
                If Not condGg Then GoTo L981
                Dim nextVc As Integer = 401
L980:
                state = nextVc
                Continue Do
L981:
                nextVc = 794
                GoTo L980
L982:
                ' 1190436747 goes to L995 (state 487). Others reach the 1222232209 test.
                condGh = Not (hash4 = 1190436747UI)
                If Not condGh Then GoTo L984
                Dim nextVd As Integer = 811
L983:
                state = nextVd
                Continue Do
L984:
                nextVd = 487
                GoTo L983
L985:
                ' A miss passes 581, 338, 579, 434 and 217.
                If hash4 <> 1222232209UI Then GoTo L987
                Dim nextVe As Integer = 329
L986:
                state = nextVe
                Continue Do
L987:
                nextVe = 581
                GoTo L986
L988:
                ' Comparison for 1222232209, passing d3T2.Km53.
                Dim matchVf As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676786, GetType(d3T2.Km53), 1), False, "̜"c, 768) = 0
                GoTo L990
L989:
                matchVf = False
L990:
                condGi = matchVf
                If Not condGi Then GoTo L992
                Dim nextVg As Integer = 399
L991:
                state = nextVg
                Continue Do
L992:
                nextVg = 338
                GoTo L991
L993:
                command = z1Y.a6D.Lx4("ǡ"c, 375)
                state = 338
                Continue Do
L994:
                state = 579
                Continue Do
L995:
                ' Leaf for 1190436747. Its result is read at L996 through state 521.
                condGj = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676703, ownerType, 0), False, "ƅ"c, 409) = 0
                state = 521
                Continue Do
L996:
                If Not condGj Then GoTo L998
                Dim nextVh As Integer = 465
L997:
                state = nextVh
                Continue Do
L998:
                nextVh = 579
                GoTo L997
L999:
                command = z1Y.a6D.Lx4("ϔ"c, 835)
                state = 579
                Continue Do
L1000:
                state = 434
                Continue Do
L1001:
                ' 1265867269 goes to L1014 (state 216). Others reach the 1311677763 test.
                condGk = Not (hash4 = 1265867269UI)
                If Not condGk Then GoTo L1003
                Dim nextVi As Integer = 222
L1002:
                state = nextVi
                Continue Do
L1003:
                nextVi = 216
                GoTo L1002
L1004:
                ' A miss goes through 577, 467, 434 and 217.
                If hash4 <> 1311677763UI Then GoTo L1006
                Dim nextVj As Integer = 800
L1005:
                state = nextVj
                Continue Do
L1006:
                nextVj = 577
                GoTo L1005
L1007:
                ' Comparison for 1311677763. A match stores at L1012 and rejoins at state 467.
                Dim matchVk As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676699, ownerType, 8), False, "̘"c, 772) = 0
                GoTo L1009
L1008:
                matchVk = False
L1009:
                condGl = matchVk
                If Not condGl Then GoTo L1011
                Dim nextVl As Integer = 708
L1010:
                state = nextVl
                Continue Do
L1011:
                nextVl = 467
                GoTo L1010
L1012:
                command = z1Y.a6D.Lx4(ChrW(&H87), 31)
                state = 467
                Continue Do
L1013:
                state = 434
                Continue Do
L1014:
                ' Leaf for 1265867269. Its result is read at L1015 through state 698.
                condGm = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676730, ownerType, 6), False, "İ"c, 300) = 0
                state = 698
                Continue Do
L1015:
                If Not condGm Then GoTo L1017
                Dim nextVm As Integer = 327
L1016:
                state = nextVm
                Continue Do
L1017:
                nextVm = 434
                GoTo L1016
L1018:
                command = z1Y.a6D.Lx4("ę"c, 384)
                state = 434
                Continue Do
L1019:
                state = 217
                Continue Do
L1020:
                ' 1311677764 to 1456824652: up to 1333428500 goes to L1023, the rest to L1042.
                condGn = hash4 <= 1333428500UI
                If Not condGn Then GoTo L1022
                Dim nextVn As Integer = 358
L1021:
                state = nextVn
                Continue Do
L1022:
                nextVn = 321
                GoTo L1021
L1023:
                ' Equality with 1331426785 goes through state 228 to the comparison at L1036.
                ' Other hashes take their next state from byte 290 of stateTableB plus 412.
                condGo = Not (hash4 = 1331426785UI)
                If Not condGo Then GoTo L1025
                Dim nextVo As Integer = stateTableB(290) + 412
L1024:
                state = nextVo
                Continue Do
L1025:
                nextVo = 228
                GoTo L1024
L1026:
                ' A miss follows 550, 660, 552 and 217.
                If hash4 <> 1333428500UI Then GoTo L1028
                Dim nextVp As Integer = 667
L1027:
                state = nextVp
                Continue Do
L1028:
                nextVp = 550
                GoTo L1027
L1029:
                ' Comparison for 1333428500. A match stores at L1034 and rejoins at state 660.
                Dim matchVq As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676105, ownerType, 0), False, "S"c, 79) = 0
                GoTo L1031
L1030:
                matchVq = False
L1031:
                condGp = matchVq
                If Not condGp Then GoTo L1033
                Dim nextVr As Integer = 770
L1032:
                state = nextVr
                Continue Do
L1033:
                nextVr = 660
                GoTo L1032
L1034:
                command = z1Y.a6D.Lx4("Y"c, 195)
                state = 660
                Continue Do
L1035:
                state = 552
                Continue Do
L1036:
                ' Comparison for 1331426785. The state that follows is byte 345 of stateTableA
                ' plus 344, and the block that reads condGq is L1037.
                condGq = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676112, GetType(Mq9c.w9MF.Qe18), 5), False, "ǀ"c, 476) = 0
                state = stateTableA(345) + 344
                Continue Do
L1037:
                If Not condGq Then GoTo L1039
                Dim nextVs As Integer = 560
L1038:
                state = nextVs
                Continue Do
L1039:
                nextVs = 552
                GoTo L1038
L1040:
                command = z1Y.a6D.Lx4("ψ"c, 851)
                state = 552
                Continue Do
L1041:
                state = 217
                Continue Do
L1042:
                ' 1408977136 goes to L1055 (state 370). Others reach the 1456824652 test.
                condGr = Not (hash4 = 1408977136UI)
                If Not condGr Then GoTo L1044
                Dim nextVt As Integer = 9
L1043:
                state = nextVt
                Continue Do
L1044:
                nextVt = 370
                GoTo L1043
L1045:
                ' Equality goes through state 782 to the comparison. A miss takes its next state
                ' from byte 35 of stateTableB plus 567.
                If hash4 <> 1456824652UI Then GoTo L1047
                Dim nextVu As Integer = 782
L1046:
                state = nextVu
                Continue Do
L1047:
                nextVu = stateTableB(35) + 567
                GoTo L1046
L1048:
                ' Comparison for 1456824652. Both outcomes reach state 506 and then 217.
                Dim matchVv As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676151, ownerType, 8), False, "Ľ"c, 289) = 0
                GoTo L1050
L1049:
                matchVv = False
L1050:
                condGs = matchVv
                If Not condGs Then GoTo L1052
                Dim nextVw As Integer = 424
L1051:
                state = nextVw
                Continue Do
L1052:
                nextVw = 506
                GoTo L1051
L1053:
                command = z1Y.a6D.Lx4("Ǭ"c, 368)
                state = 506
                Continue Do
L1054:
                state = 217
                Continue Do
L1055:
                ' Leaf for 1408977136. Its result is read at L1056 through state 190.
                condGt = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676038, ownerType, 8), False, "Ç"c, 219) = 0
                state = 190
                Continue Do
L1056:
                If Not condGt Then GoTo L1058
                Dim nextVx As Integer = 649
L1057:
                state = nextVx
                Continue Do
L1058:
                nextVx = 217
                GoTo L1057
L1059:
                command = z1Y.a6D.Lx4("Ȗ"c, 651)
                state = 217
                Continue Do
L1060:
                ' Editing forwarding: state 701 leads to L1370 and on to the media group.
                state = 701
                Continue Do
L1061:
                ' Splits at 2565741829: lower hashes go to L1064, higher ones to L1211.
                condGu = hash4 <= 2565741829UI
                If Not condGu Then GoTo L1063
                Dim nextVy As Integer = 694
L1062:
                state = nextVy
                Continue Do
L1063:
                nextVy = 843
                GoTo L1062
L1064:
                ' Hashes up to 1684367527 take their next state from byte 386 of stateTableA plus
                ' 652. The rest go to L1139 through state 263.
                condGv = hash4 <= 1684367527UI
                If Not condGv Then GoTo L1066
                Dim nextVz As Integer = stateTableA(386) + 652
L1065:
                state = nextVz
                Continue Do
L1066:
                nextVz = 263
                GoTo L1065
L1067:
                ' Up to 1629542348 goes to L1070, otherwise to L1098.
                condGw = hash4 <= 1629542348UI
                If Not condGw Then GoTo L1069
                Dim nextWa As Integer = 662
L1068:
                state = nextWa
                Continue Do
L1069:
                nextWa = 88
                GoTo L1068
L1070:
                ' 1469573738 is also an application-tree leaf. Equality goes to L1092 through
                ' state 673, and other hashes continue at L1073.
                condGx = Not (hash4 = 1469573738UI)
                If Not condGx Then GoTo L1072
                Dim nextWb As Integer = 594
L1071:
                state = nextWb
                Continue Do
L1072:
                nextWb = 673
                GoTo L1071
L1073:
                ' 1503653259 goes to L1086 (state 459). Others reach the 1629542348 test.
                condGy = Not (hash4 = 1503653259UI)
                If Not condGy Then GoTo L1075
                Dim nextWc As Integer = 697
L1074:
                state = nextWc
                Continue Do
L1075:
                nextWc = 459
                GoTo L1074
L1076:
                ' A miss passes 536, 635, 685, 604, 283 and 772 to 701.
                If hash4 <> 1629542348UI Then GoTo L1078
                Dim nextWd As Integer = 72
L1077:
                state = nextWd
                Continue Do
L1078:
                nextWd = 536
                GoTo L1077
L1079:
                Dim matchWe As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676049, ownerType, 7), False, "̿"c, 803) = 0
                GoTo L1081
L1080:
                matchWe = False
L1081:
                condGz = matchWe
                If Not condGz Then GoTo L1083
                Dim nextWf As Integer = 46
L1082:
                state = nextWf
                Continue Do
L1083:
                nextWf = 635
                GoTo L1082
L1084:
                command = z1Y.a6D.Lx4("̦"c, 952)
                state = 635
                Continue Do
L1085:
                state = 685
                Continue Do
L1086:
                condHa = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676072, GetType(b0D.a5H), 2), False, "ȕ"c, 521) = 0
                state = 578
                Continue Do
L1087:
                If Not condHa Then GoTo L1089
                Dim nextWg As Integer = 384
L1088:
                state = nextWg
                Continue Do
L1089:
                nextWg = 685
                GoTo L1088
L1090:
                command = z1Y.a6D.Lx4("ů"c, 496)
                state = 685
                Continue Do
L1091:
                state = 604
                Continue Do
L1092:
                condHb = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959677736, ownerType, 1), False, "ϗ"c, 971) = 0
                state = 554
                Continue Do
L1093:
                If Not condHb Then GoTo L1095
                Dim nextWh As Integer = 580
L1094:
                state = nextWh
                Continue Do
L1095:
                nextWh = 604
                GoTo L1094
L1096:
                command = z1Y.a6D.Lx4("ϰ"c, 848)
                state = 604
                Continue Do
L1097:
                state = 283
                Continue Do
L1098:
                condHc = hash4 <= 1656179694UI
                If Not condHc Then GoTo L1100
                Dim nextWi As Integer = stateTableB(42) + 731
L1099:
                state = nextWi
                Continue Do
L1100:
                nextWi = 734
                GoTo L1099
L1101:
                condHd = Not (hash4 = 1650387548UI)
                If Not condHd Then GoTo L1103
                Dim nextWj As Integer = 826
L1102:
                state = nextWj
                Continue Do
L1103:
                nextWj = 319
                GoTo L1102
L1104:
                If hash4 <> 1656179694UI Then GoTo L1106
                Dim nextWk As Integer = 102
L1105:
                state = nextWk
                Continue Do
L1106:
                nextWk = 63
                GoTo L1105
L1107:
                Dim matchWl As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676083, ownerType, 7), False, "ʬ"c, 688) = 0
                GoTo L1109
L1108:
                matchWl = False
L1109:
                condHe = matchWl
                If Not condHe Then GoTo L1111
                Dim nextWm As Integer = 752
L1110:
                state = nextWm
                Continue Do
L1111:
                nextWm = 392
                GoTo L1110
L1112:
                command = z1Y.a6D.Lx4("ɹ"c, 728)
                state = 392
                Continue Do
L1113:
                state = 731
                Continue Do
L1114:
                condHf = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675974, ownerType, 6), False, "ǣ"c, 511) = 0
                state = 51
                Continue Do
L1115:
                If Not condHf Then GoTo L1117
                Dim nextWn As Integer = 211
L1116:
                state = nextWn
                Continue Do
L1117:
                nextWn = 731
                GoTo L1116
L1118:
                command = z1Y.a6D.Lx4("7"c, 149)
                state = 731
                Continue Do
L1119:
                state = 283
                Continue Do
L1120:
                condHg = Not (hash4 = 1668576939UI)
                If Not condHg Then GoTo L1122
                Dim nextWo As Integer = 192
L1121:
                state = nextWo
                Continue Do
L1122:
                nextWo = 795
                GoTo L1121
L1123:
                If hash4 <> 1684367527UI Then GoTo L1125
                Dim nextWp As Integer = 464
L1124:
                state = nextWp
                Continue Do
L1125:
                nextWp = 548
                GoTo L1124
L1126:
                Dim matchWq As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675986, GetType(c8DR.z2Z3), 2), False, "̿"c, 803) = 0
                GoTo L1128
L1127:
                matchWq = False
L1128:
                condHh = matchWq
                If Not condHh Then GoTo L1130
                Dim nextWr As Integer = 312
L1129:
                state = nextWr
                Continue Do
L1130:
                nextWr = 409
                GoTo L1129
L1131:
                command = z1Y.a6D.Lx4("ͨ"c, 971)
                state = 409
                Continue Do
L1132:
                state = 283
                Continue Do
L1133:
                condHi = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676028, ownerType, 3), False, "˕"c, 713) = 0
                state = 610
                Continue Do
L1134:
                If Not condHi Then GoTo L1136
                Dim nextWs As Integer = 210
L1135:
                state = nextWs
                Continue Do
L1136:
                nextWs = 283
                GoTo L1135
L1137:
                command = z1Y.a6D.Lx4("ˤ"c, 576)
                state = 283
                Continue Do
L1138:
                state = 772
                Continue Do
L1139:
                condHj = hash4 <= 2094758160UI
                If Not condHj Then GoTo L1141
                Dim nextWt As Integer = 608
L1140:
                state = nextWt
                Continue Do
L1141:
                nextWt = 98
                GoTo L1140
L1142:
                condHk = Not (hash4 = 1730451382UI)
                If Not condHk Then GoTo L1144
                Dim nextWu As Integer = 582
L1143:
                state = nextWu
                Continue Do
L1144:
                nextWu = 22
                GoTo L1143
L1145:
                condHl = Not (hash4 = 1805339691UI)
                If Not condHl Then GoTo L1147
                Dim nextWv As Integer = 643
L1146:
                state = nextWv
                Continue Do
L1147:
                nextWv = 68
                GoTo L1146
L1148:
                If hash4 <> 2094758160UI Then GoTo L1150
                Dim nextWw As Integer = 688
L1149:
                state = nextWw
                Continue Do
L1150:
                nextWw = 178
                GoTo L1149
L1151:
                Dim matchWx As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675919, GetType(Jw7x.Wt1z), 2), False, "ʑ"c, 653) = 0
                GoTo L1153
L1152:
                matchWx = False
L1153:
                condHm = matchWx
                If Not condHm Then GoTo L1155
                Dim nextWy As Integer = 182
L1154:
                state = nextWy
                Continue Do
L1155:
                nextWy = 341
                GoTo L1154
L1156:
                command = z1Y.a6D.Lx4("͐"c, 1013)
                state = 341
                Continue Do
L1157:
                state = 562
                Continue Do
L1158:
                condHn = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675935, ownerType, 8), False, "ȝ"c, 513) = 0
                state = 472
                Continue Do
L1159:
                If Not condHn Then GoTo L1161
                Dim nextWz As Integer = 221
L1160:
                state = nextWz
                Continue Do
L1161:
                nextWz = 562
                GoTo L1160
L1162:
                state = 562
                Continue Do
L1163:
                state = 563
                Continue Do
L1164:
                condHo = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675938, GetType(m8CD.Di5x), 5), False, ChrW(&H8D), 145) = 0
                state = 736
                Continue Do
L1165:
                If Not condHo Then GoTo L1167
                Dim nextXa As Integer = 695
L1166:
                state = nextXa
                Continue Do
L1167:
                nextXa = 563
                GoTo L1166
L1168:
                command = z1Y.a6D.Lx4("ʇ"c, 545)
                state = 563
                Continue Do
L1169:
                state = 772
                Continue Do
L1170:
                condHp = hash4 <= 2448628487UI
                If Not condHp Then GoTo L1172
                Dim nextXb As Integer = 77
L1171:
                state = nextXb
                Continue Do
L1172:
                nextXb = 385
                GoTo L1171
L1173:
                condHq = Not (hash4 = 2162584574UI)
                If Not condHq Then GoTo L1175
                Dim nextXc As Integer = 817
L1174:
                state = nextXc
                Continue Do
L1175:
                nextXc = 483
                GoTo L1174
L1176:
                If hash4 <> 2448628487UI Then GoTo L1178
                Dim nextXd As Integer = 574
L1177:
                state = nextXd
                Continue Do
L1178:
                nextXd = 818
                GoTo L1177
L1179:
                Dim matchXe As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675963, ownerType, 8), False, "˩"c, 757) = 0
                GoTo L1181
L1180:
                matchXe = False
L1181:
                condHr = matchXe
                If Not condHr Then GoTo L1183
                Dim nextXf As Integer = 69
L1182:
                state = nextXf
                Continue Do
L1183:
                nextXf = 103
                GoTo L1182
L1184:
                state = 103
                Continue Do
L1185:
                state = 91
                Continue Do
L1186:
                condHs = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676359, ownerType, 6), False, "Ǡ"c, 508) = 0
                state = 584
                Continue Do
L1187:
                If Not condHs Then GoTo L1189
                Dim nextXg As Integer = 76
L1188:
                state = nextXg
                Continue Do
L1189:
                nextXg = 91
                GoTo L1188
L1190:
                command = z1Y.a6D.Lx4("ɔ"c, 755)
                state = 91
                Continue Do
L1191:
                state = 772
                Continue Do
L1192:
                condHt = Not (hash4 = 2509725108UI)
                If Not condHt Then GoTo L1194
                Dim nextXh As Integer = 642
L1193:
                state = nextXh
                Continue Do
L1194:
                nextXh = 792
                GoTo L1193
L1195:
                If hash4 <> 2565741829UI Then GoTo L1197
                Dim nextXi As Integer = 292
L1196:
                state = nextXi
                Continue Do
L1197:
                nextXi = 35
                GoTo L1196
L1198:
                Dim matchXj As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676377, GetType(d3T2.Km53), 8), False, "^"c, 66) = 0
                GoTo L1200
L1199:
                matchXj = False
L1200:
                condHu = matchXj
                If Not condHu Then GoTo L1202
                Dim nextXk As Integer = 461
L1201:
                state = nextXk
                Continue Do
L1202:
                nextXk = 351
                GoTo L1201
L1203:
                command = z1Y.a6D.Lx4("Ɇ"c, 750)
                state = 351
                Continue Do
L1204:
                state = 772
                Continue Do
L1205:
                condHv = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676395, GetType(Yd9.Mn9), 8), False, "͋"c, 855) = 0
                state = 756
                Continue Do
L1206:
                If Not condHv Then GoTo L1208
                Dim nextXl As Integer = 23
L1207:
                state = nextXl
                Continue Do
L1208:
                nextXl = 772
                GoTo L1207
L1209:
                command = z1Y.a6D.Lx4("Ă"c, 427)
                state = 772
                Continue Do
L1210:
                state = 701
                Continue Do
L1211:
                condHw = hash4 <= 3487295347UI
                If Not condHw Then GoTo L1213
                Dim nextXm As Integer = 149
L1212:
                state = nextXm
                Continue Do
L1213:
                nextXm = 645
                GoTo L1212
L1214:
                condHx = hash4 <= 2779264101UI
                If Not condHx Then GoTo L1216
                Dim nextXn As Integer = 177
L1215:
                state = nextXn
                Continue Do
L1216:
                nextXn = 725
                GoTo L1215
L1217:
                condHy = Not (hash4 = 2658203666UI)
                If Not condHy Then GoTo L1219
                Dim nextXo As Integer = 655
L1218:
                state = nextXo
                Continue Do
L1219:
                nextXo = 127
                GoTo L1218
L1220:
                condHz = Not (hash4 = 2664595048UI)
                If Not condHz Then GoTo L1222
                Dim nextXp As Integer = 842
L1221:
                state = nextXp
                Continue Do
L1222:
                nextXp = 290
                GoTo L1221
L1223:
                If hash4 <> 2779264101UI Then GoTo L1225
                Dim nextXq As Integer = 836
L1224:
                state = nextXq
                Continue Do
L1225:
                nextXq = 339
                GoTo L1224
L1226:
                Dim matchXr As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676296, ownerType, 5), False, ">"c, 34) = 0
                GoTo L1228
L1227:
                matchXr = False
L1228:
                condIa = matchXr
                If Not condIa Then GoTo L1230
                Dim nextXs As Integer = 238
L1229:
                state = nextXs
                Continue Do
L1230:
                nextXs = 607
                GoTo L1229
L1231:
                command = z1Y.a6D.Lx4("ř"c, 499)
                state = 607
                Continue Do
L1232:
                state = 524
                Continue Do
L1233:
                condIb = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676318, ownerType, 5), False, "Ʋ"c, 430) = 0
                state = 759
                Continue Do
L1234:
                If Not condIb Then GoTo L1236
                Dim nextXt As Integer = 378
L1235:
                state = nextXt
                Continue Do
L1236:
                nextXt = 524
                GoTo L1235
L1237:
                command = z1Y.a6D.Lx4("Ʀ"c, 269)
                state = 524
                Continue Do
L1238:
                state = 647
                Continue Do
L1239:
                condIc = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676330, GetType(Jp9), 6), False, "̮"c, 818) = 0
                state = 1
                Continue Do
L1240:
                If Not condIc Then GoTo L1242
                Dim nextXu As Integer = 648
L1241:
                state = nextXu
                Continue Do
L1242:
                nextXu = 647
                GoTo L1241
L1243:
                command = z1Y.a6D.Lx4("Ϝ"c, 880)
                state = 647
                Continue Do
L1244:
                state = 595
                Continue Do
L1245:
                condId = hash4 <= 3294297059UI
                If Not condId Then GoTo L1247
                Dim nextXv As Integer = 771
L1246:
                state = nextXv
                Continue Do
L1247:
                nextXv = 716
                GoTo L1246
L1248:
                condIe = Not (hash4 = 3239896146UI)
                If Not condIe Then GoTo L1250
                Dim nextXw As Integer = 50
L1249:
                state = nextXw
                Continue Do
L1250:
                nextXw = 626
                GoTo L1249
L1251:
                If hash4 <> 3294297059UI Then GoTo L1253
                Dim nextXx As Integer = 839
L1252:
                state = nextXx
                Continue Do
L1253:
                nextXx = 153
                GoTo L1252
L1254:
                Dim matchXy As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676351, GetType(Tm9c.Xt2i), 4), False, "ɵ"c, 617) = 0
                GoTo L1256
L1255:
                matchXy = False
L1256:
                condIf = matchXy
                If Not condIf Then GoTo L1258
                Dim nextXz As Integer = 769
L1257:
                state = nextXz
                Continue Do
L1258:
                nextXz = 379
                GoTo L1257
L1259:
                command = z1Y.a6D.Lx4("Ǿ"c, 339)
                state = 379
                Continue Do
L1260:
                state = 229
                Continue Do
L1261:
                condIg = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676231, GetType(Bm82.Yb1w), 5), False, "ʎ"c, 658) = 0
                state = 498
                Continue Do
L1262:
                If Not condIg Then GoTo L1264
                Dim nextYa As Integer = 831
L1263:
                state = nextYa
                Continue Do
L1264:
                nextYa = 229
                GoTo L1263
L1265:
                state = 229
                Continue Do
L1266:
                state = 595
                Continue Do
L1267:
                condIh = Not (hash4 = 3454553334UI)
                If Not condIh Then GoTo L1269
                Dim nextYb As Integer = 603
L1268:
                state = nextYb
                Continue Do
L1269:
                nextYb = 239
                GoTo L1268
L1270:
                If hash4 <> 3487295347UI Then GoTo L1272
                Dim nextYc As Integer = 833
L1271:
                state = nextYc
                Continue Do
L1272:
                nextYc = 96
                GoTo L1271
L1273:
                Dim matchYd As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676248, ownerType, 8), False, "ʄ"c, 664) = 0
                GoTo L1275
L1274:
                matchYd = False
L1275:
                condIi = matchYd
                If Not condIi Then GoTo L1277
                Dim nextYe As Integer = 175
L1276:
                state = nextYe
                Continue Do
L1277:
                nextYe = 514
                GoTo L1276
L1278:
                command = z1Y.a6D.Lx4("ȷ"c, 665)
                state = stateTableB(87) + 298
                Continue Do
L1279:
                state = 595
                Continue Do
L1280:
                condIj = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676282, GetType(b0D.a5H), 1), False, "̲"c, 814) = 0
                state = 86
                Continue Do
L1281:
                If Not condIj Then GoTo L1283
                Dim nextYf As Integer = 187
L1282:
                state = nextYf
                Continue Do
L1283:
                nextYf = 595
                GoTo L1282
L1284:
                command = z1Y.a6D.Lx4("y"c, 214)
                state = 595
                Continue Do
L1285:
                state = 701
                Continue Do
L1286:
                condIk = hash4 <= 3959847876UI
                If Not condIk Then GoTo L1288
                Dim nextYg As Integer = 593
L1287:
                state = nextYg
                Continue Do
L1288:
                nextYg = 693
                GoTo L1287
L1289:
                condIl = hash4 <= 3706504886UI
                If Not condIl Then GoTo L1291
                Dim nextYh As Integer = 849
L1290:
                state = nextYh
                Continue Do
L1291:
                nextYh = 345
                GoTo L1290
L1292:
                condIm = Not (hash4 = 3700582234UI)
                If Not condIm Then GoTo L1294
                Dim nextYi As Integer = 630
L1293:
                state = nextYi
                Continue Do
L1294:
                nextYi = 49
                GoTo L1293
L1295:
                If hash4 <> 3706504886UI Then GoTo L1297
                Dim nextYj As Integer = 143
L1296:
                state = nextYj
                Continue Do
L1297:
                nextYj = 776
                GoTo L1296
L1298:
                Dim matchYk As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676162, ownerType, 8), False, "ϖ"c, 970) = 0
                GoTo L1300
L1299:
                matchYk = False
L1300:
                condIn = matchYk
                If Not condIn Then GoTo L1302
                Dim nextYl As Integer = 491
L1301:
                state = nextYl
                Continue Do
L1302:
                nextYl = 412
                GoTo L1301
L1303:
                command = z1Y.a6D.Lx4("ð"c, 64)
                state = 412
                Continue Do
L1304:
                state = 348
                Continue Do
L1305:
                condIo = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676189, ownerType, 0), False, "ɟ"c, 579) = 0
                state = 533
                Continue Do
L1306:
                If Not condIo Then GoTo L1308
                Dim nextYm As Integer = 702
L1307:
                state = nextYm
                Continue Do
L1308:
                nextYm = 348
                GoTo L1307
L1309:
                command = z1Y.a6D.Lx4("Ϗ"c, 894)
                state = 348
                Continue Do
L1310:
                state = 126
                Continue Do
L1311:
                condIp = Not (hash4 = 3793573654UI)
                If Not condIp Then GoTo L1313
                Dim nextYn As Integer = 666
L1312:
                state = nextYn
                Continue Do
L1313:
                nextYn = 252
                GoTo L1312
L1314:
                If hash4 <> 3959847876UI Then GoTo L1316
                Dim nextYo As Integer = 323
L1315:
                state = nextYo
                Continue Do
L1316:
                nextYo = 206
                GoTo L1315
L1317:
                Dim matchYp As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959676193, GetType(Ee6.j6R), 4), False, "ȏ"c, 531) = 0
                GoTo L1319
L1318:
                matchYp = False
L1319:
                condIq = matchYp
                If Not condIq Then GoTo L1321
                Dim nextYq As Integer = 90
L1320:
                state = nextYq
                Continue Do
L1321:
                nextYq = 481
                GoTo L1320
L1322:
                command = z1Y.a6D.Lx4("~"c, 204)
                state = 481
                Continue Do
L1323:
                state = 126
                Continue Do
L1324:
                condIr = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675595, ownerType, 4), False, "Ț"c, 518) = 0
                state = 787
                Continue Do
L1325:
                If Not condIr Then GoTo L1327
                Dim nextYr As Integer = 394
L1326:
                state = nextYr
                Continue Do
L1327:
                nextYr = 126
                GoTo L1326
L1328:
                state = 126
                Continue Do
L1329:
                state = 701
                Continue Do
L1330:
                condIs = hash4 <= 3997737726UI
                If Not condIs Then GoTo L1332
                Dim nextYs As Integer = 540
L1331:
                state = nextYs
                Continue Do
L1332:
                nextYs = 322
                GoTo L1331
L1333:
                condIt = Not (hash4 = 3986612265UI)
                If Not condIt Then GoTo L1335
                Dim nextYt As Integer = 788
L1334:
                state = nextYt
                Continue Do
L1335:
                nextYt = 621
                GoTo L1334
L1336:
                If hash4 <> 3997737726UI Then GoTo L1338
                Dim nextYu As Integer = 819
L1337:
                state = nextYu
                Continue Do
L1338:
                nextYu = 36
                GoTo L1337
L1339:
                Dim matchYv As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675605, GetType(Qa6.Aj1), 8), False, "Ș"c, 516) = 0
                GoTo L1341
L1340:
                matchYv = False
L1341:
                condIu = matchYv
                If Not condIu Then GoTo L1343
                Dim nextYw As Integer = 489
L1342:
                state = nextYw
                Continue Do
L1343:
                nextYw = 160
                GoTo L1342
L1344:
                command = z1Y.a6D.Lx4("ë"c, 88)
                state = 160
                Continue Do
L1345:
                state = stateTableB(343) + 362
                Continue Do
L1346:
                condIv = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675628, ownerType, 6), False, "ʑ"c, 653) = 0
                state = 10
                Continue Do
L1347:
                If Not condIv Then GoTo L1349
                Dim nextYx As Integer = 286
L1348:
                state = nextYx
                Continue Do
L1349:
                nextYx = 454
                GoTo L1348
L1350:
                command = z1Y.a6D.Lx4("̪"c, 926)
                state = 454
                Continue Do
L1351:
                state = 701
                Continue Do
L1352:
                condIw = Not (hash4 = 4092182760UI)
                If Not condIw Then GoTo L1354
                Dim nextYy As Integer = 753
L1353:
                state = nextYy
                Continue Do
L1354:
                nextYy = 575
                GoTo L1353
L1355:
                If hash4 <> 4234940766UI Then GoTo L1357
                Dim nextYz As Integer = 193
L1356:
                state = nextYz
                Continue Do
L1357:
                nextYz = 268
                GoTo L1356
L1358:
                Dim matchZa As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675636, ownerType, 3), False, "ν"c, 929) = 0
                GoTo L1360
L1359:
                matchZa = False
L1360:
                condIx = matchZa
                If Not condIx Then GoTo L1362
                Dim nextZb As Integer = 733
L1361:
                state = nextZb
                Continue Do
L1362:
                nextZb = 663
                GoTo L1361
L1363:
                command = z1Y.a6D.Lx4("ı"c, 388)
                state = 663
                Continue Do
L1364:
                state = 701
                Continue Do
L1365:
                condIy = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675520, GetType(Qa6.Aj1), 6), False, "ŧ"c, 379) = 0
                state = 122
                Continue Do
L1366:
                If Not condIy Then GoTo L1368
                Dim nextZc As Integer = 398
L1367:
                state = nextZc
                Continue Do
L1368:
                nextZc = 701
                GoTo L1367
L1369:
                command = z1Y.a6D.Lx4("!"c, 151)
                state = 701
                Continue Do
L1370:
                state = 310
                Continue Do
L1371:
                If ownerType Is GetType(MediaCommands) Then GoTo L1373
                Dim nextZd As Integer = 113
L1372:
                state = nextZd
                Continue Do
L1373:
                nextZd = 390
                GoTo L1372
L1374:
                If DirectCast(command, RoutedUICommand) IsNot Nothing Then GoTo L1376
                Dim nextZe As Integer = 81
L1375:
                state = nextZe
                Continue Do
L1376:
                nextZe = 100
                GoTo L1375
L1377:
                Dim matchZf As Boolean = searchAll
                GoTo L1379
L1378:
                matchZf = False
L1379:
                GoTo L1381
L1380:
                matchZf = True
L1381:
                condIz = matchZf
                If Not condIz Then GoTo L1383
                Dim nextZg As Integer = 609
L1382:
                state = nextZg
                Continue Do
L1383:
                nextZg = 616
                GoTo L1382
L1384:
                hash5 = NameHash(commandName)
                condJb = hash5 <= 1333591115UI
                state = 355
                Continue Do
L1385:
                If Not condJb Then GoTo L1387
                Dim nextZh As Integer = 499
L1386:
                state = nextZh
                Continue Do
L1387:
                nextZh = 686
                GoTo L1386
L1388:
                condJc = hash5 <= 699101059UI
                state = 791
                Continue Do
L1389:
                If Not condJc Then GoTo L1391
                Dim nextZi As Integer = 840
L1390:
                state = nextZi
                Continue Do
L1391:
                nextZi = 104
                GoTo L1390
L1392:
                condJd = hash5 <= 156392654UI
                state = 671
                Continue Do
L1393:
                If Not condJd Then GoTo L1395
                Dim nextZj As Integer = 275
L1394:
                state = nextZj
                Continue Do
L1395:
                nextZj = 810
                GoTo L1394
L1396:
                condJe = Not (hash5 = 87048699UI)
                state = 523
                Continue Do
L1397:
                If Not condJe Then GoTo L1399
                Dim nextZk As Integer = 138
L1398:
                state = nextZk
                Continue Do
L1399:
                nextZk = 478
                GoTo L1398
L1400:
                condJf = Not (hash5 = 148514639UI)
                state = 455
                Continue Do
L1401:
                If Not condJf Then GoTo L1403
                Dim nextZl As Integer = 183
L1402:
                state = nextZl
                Continue Do
L1403:
                nextZl = 33
                GoTo L1402
L1404:
                If hash5 <> 156392654UI Then GoTo L1406
                Dim nextZm As Integer = 807
L1405:
                state = nextZm
                Continue Do
L1406:
                nextZm = 298
                GoTo L1405
L1407:
                Dim matchZn As Boolean = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675539, ownerType, 7), False, ">"c, 34) = 0
                GoTo L1409
L1408:
                matchZn = False
L1409:
                condJg = matchZn
                If Not condJg Then GoTo L1411
                Dim nextZo As Integer = 659
L1410:
                state = nextZo
                Continue Do
L1411:
                nextZo = 804
                GoTo L1410
L1412:
                command = z1Y.a6D.Lx4(ChrW(&H9A), 45)
                state = 804
                Continue Do
L1413:
                state = 462
                Continue Do
L1414:
                condJh = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675567, ownerType, 4), False, "˶"c, 746) = 0
                state = 184
                Continue Do
L1415:
                If Not condJh Then GoTo L1417
                Dim nextZp As Integer = 415
L1416:
                state = nextZp
                Continue Do
L1417:
                nextZp = 462
                GoTo L1416
L1418:
                command = z1Y.a6D.Lx4("͒"c, 1002)
                state = 462
                Continue Do
L1419:
                state = 590
                Continue Do
L1420:
                condJi = c8DR.z2Z3.CompareText(Of String, String)(commandName, z1Y.a6D.e9L(1959675576, ownerType, 7), False, "ņ"c, 346) = 0
                state = 675
                Continue Do
L1421:
                If Not condJi Then GoTo L1423
                Dim nextZq As Integer = 259
L1422:
                state = nextZq
                Continue Do
L1423:
                nextZq = 590
                GoTo L1422
L1424:
                command = z1Y.a6D.Lx4("ȧ"c, 670)
                state = 590
                Continue Do
L1425:
                state = 230
                Continue Do
L1426:
                condJj = Not (hash5 = 420082655UI)
                state = 79
                Continue Do
L1427:
                If Not condJj Then GoTo L1429
                Dim nextZr As Integer = 745
L1428:
                state = nextZr
                Continue Do
L1429:
                nextZr = 706
                GoTo L1428
L1430:
                condJk = Not (hash5 = 642026535UI)
                state = 387
                Continue Do
L1431:
                If Not condJk Then GoTo L1433
                Dim nextZs As Integer = 710
L1432:
                state = nextZs
                Continue Do
L1433:
                nextZs = 282
                GoTo L1432
L1434:
                If hash5 <> 699101059UI Then GoTo L1436
                Dim nextZt As Integer = 796
L1435:
                state = nextZt
                Continue Do
L1436:
                nextZt = 231
                GoTo L1435
L1437:
                ' Media names are compared with Visual Basic's "=" operator, not CompareText. Its case
                ' rule follows the file's Option Compare setting (Binary by default, which is
                ' exact and case-sensitive), so the rule can differ from the other four groups.
                Dim matchZu As Boolean = commandName = z1Y.a6D.e9L(1959675457, GetType(d3T2.Km53), 5)
                GoTo L1439
L1438:
                matchZu = False
L1439:
                condJl = matchZu
                If Not condJl Then GoTo L1441
                Dim nextZv As Integer = 326
L1440:
                state = nextZv
                Continue Do
L1441:
                nextZv = 445
                GoTo L1440
L1442:
                command = MediaCommands.Play
                state = 445
                Continue Do
L1443:
                state = 324
                Continue Do
L1444:
                condJm = commandName = z1Y.a6D.e9L(1959675486, GetType(Bm82.Yb1w), 3)
                state = 346
                Continue Do
L1445:
                If Not condJm Then GoTo L1447
                Dim nextZw As Integer = 477
L1446:
                state = nextZw
                Continue Do
L1447:
                nextZw = 324
                GoTo L1446
L1448:
                command = MediaCommands.IncreaseVolume
                state = 324
                Continue Do
L1449:
                state = 230
                Continue Do
L1450:
                condJn = commandName = z1Y.a6D.e9L(1959675498, GetType(Bm82.Yb1w), 6)
                state = 201
                Continue Do
L1451:
                If Not condJn Then GoTo L1453
                Dim nextZx As Integer = 2
L1452:
                state = nextZx
                Continue Do
L1453:
                nextZx = 230
                GoTo L1452
L1454:
                command = MediaCommands.DecreaseTreble
                state = 230
                Continue Do
L1455:
                state = 754
                Continue Do
L1456:
                condJo = hash5 <= 1157218093UI
                state = 510
                Continue Do
L1457:
                If Not condJo Then GoTo L1459
                Dim nextZy As Integer = 476
L1458:
                state = nextZy
                Continue Do
L1459:
                nextZy = 422
                GoTo L1458
L1460:
                condJp = Not (hash5 = 1045655984UI)
                state = 157
                Continue Do
L1461:
                If Not condJp Then GoTo L1463
                Dim nextZz As Integer = 107
L1462:
                state = nextZz
                Continue Do
L1463:
                nextZz = 396
                GoTo L1462
L1464:
                condJq = Not (hash5 = 1049176909UI)
                state = 55
                Continue Do
L1465:
                If Not condJq Then GoTo L1467
                Dim nextAaa As Integer = 746
L1466:
                state = nextAaa
                Continue Do
L1467:
                nextAaa = 458
                GoTo L1466
L1468:
                If hash5 <> 1157218093UI Then GoTo L1470
                Dim nextAab As Integer = 531
L1469:
                state = nextAab
                Continue Do
L1470:
                nextAab = 416
                GoTo L1469
L1471:
                Dim matchAac As Boolean = commandName = z1Y.a6D.e9L(1959675507, GetType(z1Y.a6D), 8)
                GoTo L1473
L1472:
                matchAac = False
L1473:
                condJr = matchAac
                If Not condJr Then GoTo L1475
                Dim nextAad As Integer = 674
L1474:
                state = nextAad
                Continue Do
L1475:
                nextAad = 572
                GoTo L1474
L1476:
                command = MediaCommands.Pause
                state = 572
                Continue Do
L1477:
                state = 26
                Continue Do
L1478:
                condJs = commandName = z1Y.a6D.e9L(1959675504, ownerType, 3)
                state = 546
                Continue Do
L1479:
                If Not condJs Then GoTo L1481
                Dim nextAae As Integer = 778
L1480:
                state = nextAae
                Continue Do
L1481:
                nextAae = stateTableA(517) + 21
                GoTo L1480
L1482:
                command = MediaCommands.Select
                state = 26
                Continue Do
L1483:
                state = 500
                Continue Do
L1484:
                condJt = commandName = z1Y.a6D.e9L(1959675405, GetType(c8DR.z2Z3), 7)
                state = 718
                Continue Do
L1485:
                If Not condJt Then GoTo L1487
                Dim nextAaf As Integer = 512
L1486:
                state = nextAaf
                Continue Do
L1487:
                nextAaf = 500
                GoTo L1486
L1488:
                command = MediaCommands.ChannelDown
                state = 500
                Continue Do
L1489:
                state = 754
                Continue Do
L1490:
                condJu = Not (hash5 = 1248712023UI)
                state = 204
                Continue Do
L1491:
                If Not condJu Then GoTo L1493
                Dim nextAag As Integer = 403
L1492:
                state = nextAag
                Continue Do
L1493:
                nextAag = 150
                GoTo L1492
L1494:
                condJv = Not (hash5 = 1266644741UI)
                state = 330
                Continue Do
L1495:
                If Not condJv Then GoTo L1497
                Dim nextAah As Integer = 639
L1496:
                state = nextAah
                Continue Do
L1497:
                nextAah = stateTableB(42) + 375
                GoTo L1496
L1498:
                If hash5 <> 1333591115UI Then GoTo L1500
                Dim nextAai As Integer = 653
L1499:
                state = nextAai
                Continue Do
L1500:
                nextAai = 308
                GoTo L1499
L1501:
                Dim matchAaj As Boolean = commandName = z1Y.a6D.e9L(1959675416, GetType(Ee6.j6R), 4)
                GoTo L1503
L1502:
                matchAaj = False
L1503:
                condJw = matchAaj
                If Not condJw Then GoTo L1505
                Dim nextAak As Integer = 199
L1504:
                state = nextAak
                Continue Do
L1505:
                nextAak = 145
                GoTo L1504
L1506:
                command = MediaCommands.TogglePlayPause
                state = 145
                Continue Do
L1507:
                state = 19
                Continue Do
L1508:
                condJx = commandName = z1Y.a6D.e9L(1959677722, GetType(z1Y.a6D), 7)
                state = 586
                Continue Do
L1509:
                If Not condJx Then GoTo L1511
                Dim nextAal As Integer = 730
L1510:
                state = nextAal
                Continue Do
L1511:
                nextAal = 19
                GoTo L1510
L1512:
                command = MediaCommands.Stop
                state = 19
                Continue Do
L1513:
                state = 754
                Continue Do
L1514:
                condJy = commandName = z1Y.a6D.e9L(1959675438, GetType(Mq9c.w9MF.Qe18), 4)
                state = 289
                Continue Do
L1515:
                If Not condJy Then GoTo L1517
                Dim nextAam As Integer = 155
L1516:
                state = nextAam
                Continue Do
L1517:
                nextAam = 754
                GoTo L1516
L1518:
                command = MediaCommands.DecreaseMicrophoneVolume
                state = 754
                Continue Do
L1519:
                state = 687
                Continue Do
L1520:
                condJz = hash5 <= 2403590006UI
                state = 775
                Continue Do
L1521:
                If Not condJz Then GoTo L1523
                Dim nextAan As Integer = 411
L1522:
                state = nextAan
                Continue Do
L1523:
                nextAan = 613
                GoTo L1522
L1524:
                condKa = hash5 <= 2000517634UI
                state = 599
                Continue Do
L1525:
                If Not condKa Then GoTo L1527
                Dim nextAao As Integer = 382
L1526:
                state = nextAao
                Continue Do
L1527:
                nextAao = 423
                GoTo L1526
L1528:
                condKb = Not (hash5 = 1398885999UI)
                state = 627
                Continue Do
L1529:
                If Not condKb Then GoTo L1531
                Dim nextAap As Integer = 400
L1530:
                state = nextAap
                Continue Do
L1531:
                nextAap = 156
                GoTo L1530
L1532:
                condKc = Not (hash5 = 1483187435UI)
                state = 287
                Continue Do
L1533:
                If Not condKc Then GoTo L1535
                Dim nextAaq As Integer = 125
L1534:
                state = nextAaq
                Continue Do
L1535:
                nextAaq = 233
                GoTo L1534
L1536:
                If hash5 <> 2000517634UI Then GoTo L1538
                Dim nextAar As Integer = 240
L1537:
                state = nextAar
                Continue Do
L1538:
                nextAar = 13
                GoTo L1537
L1539:
                Dim matchAas As Boolean = commandName = z1Y.a6D.e9L(1959675853, ownerType, 2)
                GoTo L1541
L1540:
                matchAas = False
L1541:
                condKd = matchAas
                If Not condKd Then GoTo L1543
                Dim nextAat As Integer = 508
L1542:
                state = nextAat
                Continue Do
L1543:
                nextAat = 522
                GoTo L1542
L1544:
                command = MediaCommands.IncreaseBass
                state = 522
                Continue Do
L1545:
                state = 237
                Continue Do
L1546:
                condKe = commandName = z1Y.a6D.e9L(1959675840, GetType(m8CD.Di5x), 0)
                state = 165
                Continue Do
L1547:
                If Not condKe Then GoTo L1549
                Dim nextAau As Integer = 722
L1548:
                state = nextAau
                Continue Do
L1549:
                nextAau = 237
                GoTo L1548
L1550:
                command = MediaCommands.DecreaseVolume
                state = 237
                Continue Do
L1551:
                state = 530
                Continue Do
L1552:
                condKf = commandName = z1Y.a6D.e9L(1959675879, ownerType, 8)
                state = 545
                Continue Do
L1553:
                If Not condKf Then GoTo L1555
                Dim nextAav As Integer = 271
L1554:
                state = nextAav
                Continue Do
L1555:
                nextAav = 530
                GoTo L1554
L1556:
                command = MediaCommands.PreviousTrack
                state = 530
                Continue Do
L1557:
                state = 780
                Continue Do
L1558:
                condKg = Not (hash5 = 2083554095UI)
                state = 822
                Continue Do
L1559:
                If Not condKg Then GoTo L1561
                Dim nextAaw As Integer = 538
L1560:
                state = nextAaw
                Continue Do
L1561:
                nextAaw = 664
                GoTo L1560
L1562:
                condKh = Not (hash5 = 2146743801UI)
                state = 676
                Continue Do
L1563:
                If Not condKh Then GoTo L1565
                Dim nextAax As Integer = stateTableB(297) + 144
L1564:
                state = nextAax
                Continue Do
L1565:
                nextAax = 739
                GoTo L1564
L1566:
                If hash5 <> 2403590006UI Then GoTo L1568
                Dim nextAay As Integer = 417
L1567:
                state = nextAay
                Continue Do
L1568:
                nextAay = 58
                GoTo L1567
L1569:
                Dim matchAaz As Boolean = commandName = z1Y.a6D.e9L(1959675901, GetType(d3T2.Km53), 2)
                GoTo L1571
L1570:
                matchAaz = False
L1571:
                condKi = matchAaz
                If Not condKi Then GoTo L1573
                Dim nextAba As Integer = 219
L1572:
                state = nextAba
                Continue Do
L1573:
                nextAba = 743
                GoTo L1572
L1574:
                command = MediaCommands.DecreaseBass
                state = 743
                Continue Do
L1575:
                state = 564
                Continue Do
L1576:
                condKj = commandName = z1Y.a6D.e9L(1959675894, ownerType, 6)
                state = 600
                Continue Do
L1577:
                If Not condKj Then GoTo L1579
                Dim nextAbb As Integer = 146
L1578:
                state = nextAbb
                Continue Do
L1579:
                nextAbb = 564
                GoTo L1578
L1580:
                command = MediaCommands.ToggleMicrophoneOnOff
                state = stateTableB(288) + 421
                Continue Do
L1581:
                state = 780
                Continue Do
L1582:
                condKk = commandName = z1Y.a6D.e9L(1959675805, GetType(Bm82.Yb1w.Es7c(Of )), 5)
                state = 131
                Continue Do
L1583:
                If Not condKk Then GoTo L1585
                Dim nextAbc As Integer = 482
L1584:
                state = nextAbc
                Continue Do
L1585:
                nextAbc = 780
                GoTo L1584
L1586:
                command = MediaCommands.NextTrack
                state = 780
                Continue Do
L1587:
                state = 687
                Continue Do
L1588:
                condKl = hash5 <= 2675152348UI
                state = 779
                Continue Do
L1589:
                If Not condKl Then GoTo L1591
                Dim nextAbd As Integer = 712
L1590:
                state = nextAbd
                Continue Do
L1591:
                nextAbd = 105
                GoTo L1590
L1592:
                condKm = Not (hash5 = 2609726182UI)
                state = 85
                Continue Do
L1593:
                If Not condKm Then GoTo L1595
                Dim nextAbe As Integer = 305
L1594:
                state = nextAbe
                Continue Do
L1595:
                nextAbe = 317
                GoTo L1594
L1596:
                condKn = Not (hash5 = 2672125420UI)
                state = 820
                Continue Do
L1597:
                If Not condKn Then GoTo L1599
                Dim nextAbf As Integer = 66
L1598:
                state = nextAbf
                Continue Do
L1599:
                nextAbf = 185
                GoTo L1598
L1600:
                If hash5 <> 2675152348UI Then GoTo L1602
                Dim nextAbg As Integer = 89
L1601:
                state = nextAbg
                Continue Do
L1602:
                nextAbg = 371
                GoTo L1601
L1603:
                Dim matchAbh As Boolean = commandName = z1Y.a6D.e9L(1959675820, GetType(Mq9c.w9MF.Qe18), 0)
                GoTo L1605
L1604:
                matchAbh = False
L1605:
                condKo = matchAbh
                If Not condKo Then GoTo L1607
                Dim nextAbi As Integer = 136
L1606:
                state = nextAbi
                Continue Do
L1607:
                nextAbi = 689
                GoTo L1606
L1608:
                command = MediaCommands.FastForward
                state = stateTableB(113) + 566
                Continue Do
L1609:
                state = 101
                Continue Do
L1610:
                condKp = commandName = z1Y.a6D.e9L(1959675834, GetType(c8DR.z2Z3), 4)
                state = 784
                Continue Do
L1611:
                If Not condKp Then GoTo L1613
                Dim nextAbj As Integer = 95
L1612:
                state = nextAbj
                Continue Do
L1613:
                nextAbj = 101
                GoTo L1612
L1614:
                command = MediaCommands.Record
                state = 101
                Continue Do
L1615:
                state = 777
                Continue Do
L1616:
                condKq = commandName = z1Y.a6D.e9L(1959675826, GetType(Bm82.Yb1w), 7)
                state = 561
                Continue Do
L1617:
                If Not condKq Then GoTo L1619
                Dim nextAbk As Integer = 589
L1618:
                state = nextAbk
                Continue Do
L1619:
                nextAbk = 777
                GoTo L1618
L1620:
                command = MediaCommands.MuteMicrophoneVolume
                state = 777
                Continue Do
L1621:
                state = 687
                Continue Do
L1622:
                condKr = Not (hash5 = 2686178726UI)
                state = 611
                Continue Do
L1623:
                If Not condKr Then GoTo L1625
                Dim nextAbl As Integer = 207
L1624:
                state = nextAbl
                Continue Do
L1625:
                nextAbl = 119
                GoTo L1624
L1626:
                condKs = Not (hash5 = 2974523849UI)
                state = 638
                Continue Do
L1627:
                If Not condKs Then GoTo L1629
                Dim nextAbm As Integer = 325
L1628:
                state = nextAbm
                Continue Do
L1629:
                nextAbm = 636
                GoTo L1628
L1630:
                If hash5 <> 3959674043UI Then GoTo L1632
                Dim nextAbn As Integer = 395
L1631:
                state = nextAbn
                Continue Do
L1632:
                nextAbn = 447
                GoTo L1631
L1633:
                Dim matchAbo As Boolean = commandName = z1Y.a6D.e9L(1959675737, ownerType, 7)
                GoTo L1635
L1634:
                matchAbo = False
L1635:
                condKt = matchAbo
                If Not condKt Then GoTo L1637
                Dim nextAbp As Integer = 128
L1636:
                state = nextAbp
                Continue Do
L1637:
                nextAbp = 82
                GoTo L1636
L1638:
                command = MediaCommands.IncreaseTreble
                state = 82
                Continue Do
L1639:
                state = 41
                Continue Do
L1640:
                condKu = commandName = z1Y.a6D.e9L(1959675756, ownerType, 1)
                state = 99
                Continue Do
L1641:
                If Not condKu Then GoTo L1643
                Dim nextAbq As Integer = 389
L1642:
                state = nextAbq
                Continue Do
L1643:
                nextAbq = 41
                GoTo L1642
L1644:
                command = MediaCommands.ChannelUp
                state = 41
                Continue Do
L1645:
                state = 687
                Continue Do
L1646:
                condKv = commandName = z1Y.a6D.e9L(1959675744, GetType(c8DR.z2Z3), 1)
                state = 214
                Continue Do
L1647:
                If Not condKv Then GoTo L1649
                Dim nextAbr As Integer = 265
L1648:
                state = nextAbr
                Continue Do
L1649:
                nextAbr = 687
                GoTo L1648
L1650:
                command = MediaCommands.MuteVolume
                state = 687
                Continue Do
L1651:
                state = 616
            Loop
L1652:
            Return TryCast(command, RoutedUICommand)
        End Function

        ' The 32-bit FNV-1a hash of a name, which the constants of the range tests and leaves are.
        Private Shared Function NameHash(ByVal name As String) As UInteger
            Dim hash As UInteger = 2166136261UI
            For index As Integer = 0 To Len(name) - 1
                hash = CUInt(CULng(hash Xor CUInt(AscW(name(index)))) * 16777619UL And &HFFFFFFFFUL)
            Next
            Return hash
        End Function
    End Class
End Namespace
