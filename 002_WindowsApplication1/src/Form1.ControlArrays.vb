' Collects the form's designer-made Labels and PictureBoxes into arrays, so that code can reach
' the control for a given slot by index, for example in a loop, rather than by its fixed control
' name. 配列 first sizes every array with ReDim, which drops any earlier contents, and then stores
' one control reference per slot. Most groups fill slots 1 to 6, a few fill 0 to 5 or 0 to 9, and
' the grid groups fill 1 to 13 or 1 to 30; every slot left unfilled holds Nothing. The arrays live
' outside this method, so 配列 must run before anything indexes them, and calling it again rebuilds
' the same bindings.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Only resizes arrays and stores references, with no reads of control state, so the result
    ''' depends only on which controls the designer created. An array element type must accept the
    ''' control stored in it (Label or PictureBox), or the assignment fails at run time.
    ''' </summary>
    Sub 配列()
        ' In Visual Basic, ReDim x(6) gives indices 0 through 6, which is seven slots. The
        ' six-entry groups below fill only 1 to 6, so slot 0 stays Nothing, and a loop from 0
        ' would reach a Nothing entry. Here only lkakusu is filled; no slot of lkeka is assigned
        ' in this method.
        ReDim lkakusu(6), lkeka(6) ' 価格グルーブに使う　Label 
        ' Sized for indices 0 to 40, but no slot of lkar is assigned in this method, so every
        ' element is Nothing when it returns.
        ReDim lkar(40) '下がり印

        ReDim lhj3(6) '筋番号指示

        ReDim ldmt(6) '得点数

        ReDim lznt(6), lznc(6), lzns(6) '総合順位　前回比　昇降

        ' Six parallel 13-slot groups, indices 0 to 13. Each is filled in slots 1 to 13 and slot 0
        ' is left Nothing.
        ReDim l1cd(13), l2cd(13), l3cd(13), l4cd(13), l5cd(13), l6cd(13)

        ReDim ldm2(6), llk(6), lfk(6), lgf(6), lgg(6),
                        lhstim(6), lsetm(6), lstim(6), lhnj(6), lhtj(6)
        ' lbf1 to lbf4, ltanck and ltanck2 have only slots 0 to 3. This method fills none of them,
        ' and it does not fill lstss either.
        ReDim lna3(6), lstss(6), lbf1(3), lbf2(3), lbf3(3), lbf4(3),
              ltanck2(3), ltanck(3), lhst1(6), lhst2(6)

        ' lozu3 gets 25 slots (0 to 24), but only ldm, ltenj, lfne and lcns/lcnc from this
        ' statement receive controls below.
        ReDim ldm(6), lozu3(24), ltenj(6), lfne(6), lfne2(6), lcns(6), lcnc(6)

        ' lhst2 is sized a second time here, so the array from the earlier ReDim is replaced. Its
        ' labels are assigned only after this line, so they end up in this second array. lkaime3,
        ' lkaimeoz and lkaime are not filled here.
        ReDim lkaime3(24), lkaimeoz(6), lkaime(6), lhst2(6)
        ' Eighteen arrays in six c/j/s triples, each sized 0 to 10. Each is filled in slots 0 to 9
        ' only, so slot 10 stays Nothing in all eighteen.
        ReDim lc1(10), lj1(10), ls1(10),
        lc2(10), lj2(10), ls2(10),
        lc3(10), lj3(10), ls3(10),
        lc4(10), lj4(10), ls4(10),
        lc5(10), lj5(10), ls5(10),
        lc6(10), lj6(10), ls6(10)
        ' lst, lb1 to lb3, lt1 to lt3 and ltt are filled from index 0, unlike the 1-based groups,
        ' so for these the empty slot is 6. lba, lky and la2 to la5 are sized but not filled here.
        ReDim lssu(6), lst(6), lb1(6), lb2(6), lb3(6),
              lt1(6), lt2(6), lt3(6), ltt(6), lba(24), lky(24),
            la2(24), la3(24), la4(24), la5(24)

        ' loz2 and loz2h hold 30 controls each, in slots 1 to 30. lne is sized but not filled
        ' here.
        ReDim lna(6), lsu(6), lne(6), lts(6), lmo(6), lfn(6), lse(6), lna2(6),
            loz2(30), loz2h(30), lhy(6), lssu2(6), lcsu2(6), ltenj2(6)

        ' The slots are assigned in the order 1, 4, 2, 5, 3, 6, but each statement sets one
        ' independent slot, so the order does not matter. Designer numbers fall as the index
        ' rises: slot 1 gets Label904 and slot 6 gets Label899.
        lkakusu(1) = Label904
        lkakusu(4) = Label901
        lkakusu(2) = Label903
        lkakusu(5) = Label900
        lkakusu(3) = Label902
        lkakusu(6) = Label899

        ' The same 1-to-6 slot scheme applies to PictureBox controls, so lfne2 must have an
        ' element type that accepts a PictureBox rather than only a Label.
        lfne2(1) = PictureBox7      '着順誤記用　
        lfne2(4) = PictureBox16
        lfne2(2) = PictureBox19
        lfne2(5) = PictureBox15
        lfne2(3) = PictureBox17
        lfne2(6) = PictureBox14

        ' As in most six-slot groups here, the designer numbers step down by one per slot,
        ' Label851 for 1 down to Label846 for 6. A loop over 1 to 6 therefore reaches the controls
        ' in reverse designer order.
        lhj3(1) = Label851
        lhj3(4) = Label848
        lhj3(2) = Label850
        lhj3(5) = Label847
        lhj3(3) = Label849
        lhj3(6) = Label846

        ' Not every group keeps a plain step: slot 1 is Label387 while slots 2 to 6 are Label429
        ' to Label433, rising with the index.
        ldmt(1) = Label387
        ldmt(4) = Label431
        ldmt(2) = Label429
        ldmt(5) = Label432
        ldmt(3) = Label430
        ldmt(6) = Label433


        lzns(1) = Label1262
        lzns(4) = Label1259
        lzns(2) = Label1261
        lzns(5) = Label1258
        lzns(3) = Label1260
        lzns(6) = Label1257

        lznc(1) = Label1256
        lznc(4) = Label1253
        lznc(2) = Label1255
        lznc(5) = Label1252
        lznc(3) = Label1254
        lznc(6) = Label1251

        ' Slots 5 and 6 break the numbering run of slots 1 to 4 and use Label751 and Label750. The
        ' slot index, not the label number, decides which control a loop reaches.
        lznt(1) = Label1250
        lznt(4) = Label1247
        lznt(2) = Label1249
        lznt(5) = Label751
        lznt(3) = Label1248
        lznt(6) = Label750

        lstim(1) = Label696
        lstim(4) = Label693
        lstim(2) = Label695
        lstim(5) = Label692
        lstim(3) = Label694
        lstim(6) = Label691

        ' Here too slots 5 and 6 come from another numbering run (Label537 and Label536), so
        ' renaming or renumbering designer controls needs a check of each slot by hand.
        lhstim(1) = Label713
        lhstim(4) = Label710
        lhstim(2) = Label712
        lhstim(5) = Label537
        lhstim(3) = Label711
        lhstim(6) = Label536

        lgg(1) = Label720
        lgg(4) = Label717
        lgg(2) = Label719
        lgg(5) = Label716
        lgg(3) = Label718
        lgg(6) = Label715

        lsetm(1) = Label702
        lsetm(4) = Label699
        lsetm(2) = Label701
        lsetm(5) = Label698
        lsetm(3) = Label700
        lsetm(6) = Label697
        ' lgf holds PictureBoxes, the same as lfne below, again in the 1, 4, 2, 5, 3, 6 assignment
        ' order.
        lgf(1) = PictureBox6
        lgf(4) = PictureBox3
        lgf(2) = PictureBox5
        lgf(5) = PictureBox2
        lgf(3) = PictureBox4
        lgf(6) = PictureBox1

        lhtj(1) = Label684
        lhtj(4) = Label681
        lhtj(2) = Label683
        lhtj(5) = Label680
        lhtj(3) = Label682
        lhtj(6) = Label679

        lhnj(1) = Label690
        lhnj(4) = Label687
        lhnj(2) = Label689
        lhnj(5) = Label686
        lhnj(3) = Label688
        lhnj(6) = Label685


        ' Each 13-slot group is written in pairs n and n+7: slot 1 with Label798 and slot 8 with
        ' Label736. Slot 7 has no partner and is set last.
        l1cd(1) = Label798
        l1cd(8) = Label736

        l1cd(2) = Label797
        l1cd(9) = Label735

        l1cd(3) = Label796
        l1cd(10) = Label734

        l1cd(4) = Label795
        l1cd(11) = Label733

        l1cd(5) = Label794
        l1cd(12) = Label732

        l1cd(6) = Label793
        l1cd(13) = Label731

        l1cd(7) = Label792


        l2cd(1) = Label760
        l2cd(8) = Label747

        l2cd(2) = Label759
        l2cd(9) = Label746

        l2cd(3) = Label758
        l2cd(10) = Label745

        l2cd(4) = Label757
        l2cd(11) = Label744

        l2cd(5) = Label756
        l2cd(12) = Label743

        ' In l2cd the run breaks after slot 5: slots 6 and 7 are Label749 and Label748, and slot
        ' 13 is Label730.
        l2cd(6) = Label749
        l2cd(13) = Label730

        l2cd(7) = Label748

        l3cd(1) = Label776
        l3cd(8) = Label769
        l3cd(2) = Label775
        l3cd(9) = Label768

        l3cd(3) = Label774
        l3cd(10) = Label767
        l3cd(4) = Label773
        l3cd(11) = Label766
        l3cd(5) = Label772
        l3cd(12) = Label762
        l3cd(6) = Label771
        l3cd(13) = Label761
        l3cd(7) = Label770

        l4cd(1) = Label789
        l4cd(8) = Label782
        l4cd(2) = Label788
        l4cd(9) = Label781
        l4cd(3) = Label787
        l4cd(10) = Label780
        l4cd(4) = Label786
        l4cd(11) = Label779
        l4cd(5) = Label785
        l4cd(12) = Label778
        l4cd(6) = Label784
        l4cd(13) = Label777
        l4cd(7) = Label783

        ' l6cd is filled before l5cd. Each group only writes its own slots, so swapping the blocks
        ' changes nothing.
        l6cd(1) = Label842
        l6cd(8) = Label835
        l6cd(2) = Label841
        l6cd(9) = Label834
        l6cd(3) = Label840
        l6cd(10) = Label833
        l6cd(4) = Label839
        l6cd(11) = Label832
        l6cd(5) = Label838
        l6cd(12) = Label831
        l6cd(6) = Label837
        l6cd(13) = Label830
        l6cd(7) = Label836

        l5cd(1) = Label829
        l5cd(8) = Label822

        l5cd(2) = Label828
        l5cd(9) = Label821

        l5cd(3) = Label827
        l5cd(10) = Label820
        l5cd(4) = Label826
        l5cd(11) = Label819
        l5cd(5) = Label825
        l5cd(12) = Label791
        l5cd(6) = Label824
        l5cd(13) = Label790
        l5cd(7) = Label823


        lfk(1) = Label765
        lfk(4) = Label755
        lfk(2) = Label764
        lfk(5) = Label754
        lfk(3) = Label763
        lfk(6) = Label753

        llk(1) = Label752
        llk(4) = Label740
        llk(2) = Label742
        llk(5) = Label739
        llk(3) = Label741
        llk(6) = Label738

        ldm(1) = Label434
        ldm(4) = Label426
        ldm(2) = Label428
        ldm(5) = Label425
        ldm(3) = Label427
        ldm(6) = Label424

        ' Slot 6 takes Label628, one above slot 1, and does not continue the falling run of slots
        ' 2 to 5 (Label626 down to Label623).
        ldm2(1) = Label627
        ldm2(4) = Label624
        ldm2(2) = Label626
        ldm2(5) = Label623
        ldm2(3) = Label625
        ldm2(6) = Label628

        ' ltenj, lcns and lcnc mix label numbers without a steady step, so the mapping from slot
        ' to control can only be read from these lines.
        ltenj(1) = Label652
        ltenj(4) = Label662
        ltenj(2) = Label658
        ltenj(5) = Label659
        ltenj(3) = Label660
        ltenj(6) = Label665


        ltenj2(1) = Label640
        ltenj2(4) = Label637
        ltenj2(2) = Label639
        ltenj2(5) = Label636
        ltenj2(3) = Label638
        ltenj2(6) = Label635

        lfne(1) = PictureBox13
        lfne(4) = PictureBox10
        lfne(2) = PictureBox12
        lfne(5) = PictureBox9
        lfne(3) = PictureBox11
        lfne(6) = PictureBox8

        lcns(1) = Label651
        lcns(4) = Label656
        lcns(2) = Label654
        lcns(5) = Label657
        lcns(3) = Label655
        lcns(6) = Label672

        lcnc(1) = Label653
        lcnc(4) = Label667
        lcnc(2) = Label664
        lcnc(5) = Label663
        lcnc(3) = Label666
        lcnc(6) = Label661

        lhst2(1) = Label583
        lhst2(4) = Label577
        lhst2(2) = Label582
        lhst2(5) = Label569
        lhst2(3) = Label579
        lhst2(6) = Label495

        lhst1(1) = Label584
        lhst1(4) = Label578
        lhst1(2) = Label581
        lhst1(5) = Label574
        lhst1(3) = Label580
        lhst1(6) = Label564

        ' lssu is filled in slots 1 to 6, like the other six-entry groups, even though its ReDim
        ' shares a statement with the 0-based lst group.
        lssu(1) = Label420

        lssu(4) = Label149
        lssu(2) = Label354
        lssu(5) = Label136
        lssu(3) = Label305
        lssu(6) = Label124



        ' From here down to ltt each group starts at slot 0. Slots 0 to 5 hold controls and slot 6
        ' is Nothing, so code that reads these arrays must use 0 to 5, not the 1 to 6 used above.
        lst(0) = Label376
        lst(3) = Label285
        lst(1) = Label311
        lst(4) = Label284
        lst(2) = Label286
        lst(5) = Label283

        ' lb1, lb2 and lb3 step through neighbouring label numbers slot by slot. For example, slot
        ' 0 is Label414, Label413 and Label412 across the three arrays.
        lb1(0) = Label414
        lb1(3) = Label143
        lb1(1) = Label348
        lb1(4) = Label130
        lb1(2) = Label299
        lb1(5) = Label4

        lb2(0) = Label413
        lb2(3) = Label142
        lb2(1) = Label347
        lb2(4) = Label129
        lb2(2) = Label298
        lb2(5) = Label3

        lb3(0) = Label412
        lb3(3) = Label141
        lb3(1) = Label346
        lb3(4) = Label128
        lb3(2) = Label297
        lb3(5) = Label2
        lt1(0) = Label417
        lt1(3) = Label146
        lt1(1) = Label351
        lt1(4) = Label133
        lt1(2) = Label302
        lt1(5) = Label11

        lt2(0) = Label416
        lt2(3) = Label145
        lt2(1) = Label350
        lt2(4) = Label132
        lt2(2) = Label301
        lt2(5) = Label10

        lt3(0) = Label415
        lt3(3) = Label144
        lt3(1) = Label349
        lt3(4) = Label131
        lt3(2) = Label300
        lt3(5) = Label9
        ' ltt ends the 0-based block. Its slots 3 to 5 take Label277, Label279 and Label281,
        ' rising by two.
        ltt(0) = Label377
        ltt(3) = Label277
        ltt(1) = Label312
        ltt(4) = Label279
        ltt(2) = Label275
        ltt(5) = Label281

        ' The 30-slot groups are written in pairs n and n+15, so slot 1 (Label545) goes with slot
        ' 16 (Label484). All of slots 1 to 30 are filled and slot 0 is Nothing.
        loz2h(1) = Label545
        loz2h(16) = Label484
        loz2h(2) = Label544
        loz2h(17) = Label483

        loz2h(3) = Label543
        loz2h(18) = Label482
        loz2h(4) = Label542
        loz2h(19) = Label481
        loz2h(5) = Label541
        loz2h(20) = Label480
        loz2h(6) = Label515
        loz2h(21) = Label464
        loz2h(7) = Label532
        loz2h(22) = Label463
        loz2h(8) = Label530
        loz2h(23) = Label462
        loz2h(9) = Label528
        loz2h(24) = Label461
        loz2h(10) = Label526
        loz2h(25) = Label460
        loz2h(11) = Label513
        loz2h(26) = Label444
        loz2h(12) = Label503
        loz2h(27) = Label443
        loz2h(13) = Label502
        loz2h(28) = Label442
        loz2h(14) = Label501
        loz2h(29) = Label441
        loz2h(15) = Label499
        loz2h(30) = Label440

        ' Unlike loz2h, loz2 slots 1 to 5 rise with the index, Label546 to Label550.
        loz2(1) = Label546
        loz2(16) = Label494
        loz2(2) = Label547
        loz2(17) = Label493
        loz2(3) = Label548
        loz2(18) = Label492
        loz2(4) = Label549
        loz2(19) = Label491
        loz2(5) = Label550
        loz2(20) = Label490
        loz2(6) = Label523
        loz2(21) = Label474

        loz2(7) = Label527
        loz2(22) = Label473
        loz2(8) = Label531
        loz2(23) = Label472
        loz2(9) = Label534
        loz2(24) = Label471
        loz2(10) = Label533
        loz2(25) = Label470
        loz2(11) = Label504
        loz2(26) = Label454
        loz2(12) = Label505
        loz2(27) = Label453
        loz2(13) = Label506
        loz2(28) = Label452
        loz2(14) = Label507
        loz2(29) = Label451
        loz2(15) = Label508
        loz2(30) = Label450


        ' The six-entry groups from here to lna are 1-based again, with slot 0 left Nothing.
        lhy(1) = Label375
        lhy(4) = Label292
        lhy(2) = Label310
        lhy(5) = Label293
        lhy(3) = Label291
        lhy(6) = Label294

        lna2(1) = Label418
        lna2(4) = Label147
        lna2(2) = Label352
        lna2(5) = Label134
        lna2(3) = Label303
        lna2(6) = Label17

        lse(1) = Label378
        lse(4) = Label278
        lse(2) = Label313
        lse(5) = Label280
        lse(3) = Label276
        lse(6) = Label282

        lfn(1) = Label379
        lfn(4) = Label265
        lfn(2) = Label315
        lfn(5) = Label267
        lfn(3) = Label263
        lfn(6) = Label269

        lmo(1) = Label380
        lmo(4) = Label266
        lmo(2) = Label314
        lmo(5) = Label268
        lmo(3) = Label264
        lmo(6) = Label270

        lts(1) = Label421
        lts(4) = Label150
        lts(2) = Label355
        lts(5) = Label137
        lts(3) = Label306
        lts(6) = Label125


        lsu(1) = Label422
        lsu(4) = Label151
        lsu(2) = Label356
        lsu(5) = Label138
        lsu(3) = Label307
        lsu(6) = Label126


        lcsu2(1) = Label707
        lcsu2(4) = Label643
        lcsu2(2) = Label633
        lcsu2(5) = Label642
        lcsu2(3) = Label644
        lcsu2(6) = Label641

        lssu2(1) = Label634
        lssu2(4) = Label631
        lssu2(2) = Label632
        lssu2(5) = Label630
        lssu2(3) = Label645
        lssu2(6) = Label629

        lna(1) = Label419
        lna(4) = Label148
        lna(2) = Label353
        lna(5) = Label135
        lna(3) = Label304
        lna(6) = Label123

        ' Each c/s pair is set slot by slot from 0 to 9. Slot n of lc1 and slot n of ls1 are
        ' twenty designer numbers apart: slot 0 is Label411 and Label391.
        lc1(0) = Label411
        ls1(0) = Label391
        lc1(1) = Label410
        ls1(1) = Label390
        lc1(2) = Label409
        ls1(2) = Label389
        lc1(3) = Label408
        ls1(3) = Label388
        lc1(4) = Label407
        ls1(4) = Label386
        lc1(5) = Label406
        ls1(5) = Label385
        lc1(6) = Label405
        ls1(6) = Label384
        lc1(7) = Label404
        ls1(7) = Label383
        lc1(8) = Label403
        ls1(8) = Label382
        lc1(9) = Label402
        ls1(9) = Label381
        ' lj1 is filled in a block of its own, 0 to 9, with falling numbers Label401 to Label392.
        lj1(0) = Label401
        lj1(1) = Label400
        lj1(2) = Label399
        lj1(3) = Label398
        lj1(4) = Label397
        lj1(5) = Label396
        lj1(6) = Label395
        lj1(7) = Label394
        lj1(8) = Label393
        lj1(9) = Label392

        lc2(0) = Label345
        ls2(0) = Label325
        lc2(1) = Label344
        ls2(1) = Label324
        lc2(2) = Label343
        ls2(2) = Label323
        lc2(3) = Label342
        ls2(3) = Label322
        lc2(4) = Label341
        ls2(4) = Label321
        lc2(5) = Label340
        ls2(5) = Label320
        lc2(6) = Label339
        ls2(6) = Label319
        lc2(7) = Label338
        ls2(7) = Label318
        lc2(8) = Label337
        ls2(8) = Label317
        lc2(9) = Label336
        ls2(9) = Label316

        lj2(0) = Label335
        lj2(1) = Label334
        lj2(2) = Label333
        lj2(3) = Label332
        lj2(4) = Label331
        lj2(5) = Label330
        lj2(6) = Label329
        lj2(7) = Label328
        lj2(8) = Label327
        lj2(9) = Label326

        lc3(0) = Label296
        ls3(0) = Label162
        lc3(1) = Label295
        ls3(1) = Label161
        lc3(2) = Label290
        ls3(2) = Label160
        lc3(3) = Label289
        ls3(3) = Label159
        lc3(4) = Label288
        ls3(4) = Label158
        lc3(5) = Label287
        ls3(5) = Label157
        lc3(6) = Label274
        ls3(6) = Label156
        lc3(7) = Label273
        ls3(7) = Label155
        lc3(8) = Label272
        ls3(8) = Label154
        lc3(9) = Label271
        ls3(9) = Label153

        lj3(0) = Label262
        lj3(1) = Label261
        lj3(2) = Label260
        lj3(3) = Label259
        lj3(4) = Label168
        lj3(5) = Label167
        lj3(6) = Label166
        lj3(7) = Label165
        lj3(8) = Label164
        lj3(9) = Label163

        lc4(0) = Label198
        ls4(0) = Label178
        lc4(1) = Label197
        ls4(1) = Label177
        lc4(2) = Label196
        ls4(2) = Label176
        lc4(3) = Label195
        ls4(3) = Label175
        lc4(4) = Label194
        ls4(4) = Label174
        lc4(5) = Label193
        ls4(5) = Label173
        lc4(6) = Label192
        ls4(6) = Label172
        lc4(7) = Label191
        ls4(7) = Label171
        lc4(8) = Label190
        ls4(8) = Label170
        lc4(9) = Label189
        ls4(9) = Label169


        ' Slot 0 of lj4 is Label140, outside the falling run Label187 to Label179 used for slots 1
        ' to 9.
        lj4(0) = Label140
        lj4(1) = Label187
        lj4(2) = Label186
        lj4(3) = Label185
        lj4(4) = Label184
        lj4(5) = Label183
        lj4(6) = Label182
        lj4(7) = Label181
        lj4(8) = Label180
        lj4(9) = Label179

        lc5(0) = Label228
        ls5(0) = Label208
        lc5(1) = Label227
        ls5(1) = Label207
        lc5(2) = Label226
        ls5(2) = Label206
        lc5(3) = Label225
        ls5(3) = Label205
        lc5(4) = Label224
        ls5(4) = Label204
        lc5(5) = Label223
        ls5(5) = Label203
        lc5(6) = Label222
        ls5(6) = Label202
        lc5(7) = Label221
        ls5(7) = Label201
        lc5(8) = Label220
        ls5(8) = Label200
        lc5(9) = Label219
        ls5(9) = Label199

        lj5(0) = Label218
        lj5(1) = Label217
        lj5(2) = Label216
        lj5(3) = Label215
        lj5(4) = Label214
        lj5(5) = Label213
        lj5(6) = Label212
        lj5(7) = Label211
        lj5(8) = Label210
        lj5(9) = Label209

        lc6(0) = Label258
        ls6(0) = Label238
        lc6(1) = Label257
        ls6(1) = Label237
        lc6(2) = Label256
        ls6(2) = Label236
        lc6(3) = Label255
        ls6(3) = Label235
        lc6(4) = Label254
        ls6(4) = Label234
        lc6(5) = Label253
        ls6(5) = Label233
        lc6(6) = Label252
        ls6(6) = Label232
        lc6(7) = Label251
        ls6(7) = Label231
        lc6(8) = Label250
        ls6(8) = Label230
        lc6(9) = Label249
        ls6(9) = Label229

        lj6(0) = Label248
        lj6(1) = Label247
        lj6(2) = Label246
        lj6(3) = Label245
        lj6(4) = Label244
        lj6(5) = Label243
        lj6(6) = Label242
        lj6(7) = Label241
        lj6(8) = Label240
        lj6(9) = Label239

        ' lna3 is the last group filled. After this line every array that 配列 fills has its
        ' controls, and any slot not assigned here is Nothing.
        lna3(1) = Label678
        lna3(4) = Label675
        lna3(2) = Label677
        lna3(5) = Label674
        lna3(3) = Label676
        lna3(6) = Label673


    End Sub
End Class
