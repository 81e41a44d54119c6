Partial Module Initial_Value
    ''==============================================
    Sub AlarmName()
        ' Fills Define.GetActionName, one text per alarm bit, in three passes whose order matters.
        ' Each later pass overwrites entries set by an earlier one. First comes the language
        ' branch (fixed texts). Next come the consumer feedback and request texts. Last come the
        ' configured names for inputs and PLC functions. Entry word*16+bit holds the text for that
        ' bit of that word. It needs InitValue(1) and at least 146 entries in
        ' Config_string_define_dis and Config_string_define_US, since indices up to 145 are read.
        ' Line_II means something different in each part of this Sub, so check how it is used
        ' before copying a block.
        Dim Line_II As Integer
        ' 8576 entries = 536 words of 16 bits. The highest index written is word 535 bit 15 =
        ' 535*16+15 = 8575, the upper bound. A word number of 536 or more would throw
        ' IndexOutOfRangeException. A new array is created on every call, so any reference to the
        ' previous array keeps the old texts. Words 64 to 405, 424 to 529 and 532 to 534 are never
        ' written here and stay Nothing.
        Define.GetActionName = New String(8575) {}

        ' 0 selects the Chinese texts and 1 the English ones. For any other value neither branch
        ' runs and the fixed texts stay Nothing. Only the feedback and request entries (with the
        ' English suffix, from the Else below) and the configured-name entries at the end get
        ' filled.
        If InitValue(1) = 0 Then
            '' English Must be First
            Define.GetActionName(0) = "公共报警"
            ' Word 0 bits 0 to 15 have the same meanings, in the same order, as the list in the
            ' English branch. A bit added or moved has to change both lists.
            Define.GetActionName(1) = "公共警告报警"
            ' Each assignment names its index literally, so deleting one leaves that bit Nothing
            ' instead of moving the later texts up. The English list uses the same literal
            ' indices, and that is the only thing that keeps the two lists aligned bit for bit.
            Define.GetActionName(2) = "公共跳闸停机报警"
            Define.GetActionName(3) = "公共跳闸报警"
            Define.GetActionName(4) = "公共闭锁报警"
            ' Indices 5 to 8 are the acknowledgement texts for the alarm classes at indices 1 to
            ' 4, in the same order, so bit n+4 acknowledges bit n. As the English texts at the
            ' same indices show, the common alarm at bit 0 is acknowledged apart from this run, at
            ' bit 12.
            Define.GetActionName(5) = "公共警告应答位"  ''2014_2_10
            Define.GetActionName(6) = "公共跳闸停机应答位"
            Define.GetActionName(7) = "公共跳闸报警应答位"
            Define.GetActionName(8) = "公共闭锁应答位"
            ' Indices 9 to 11 hold one text per system mode, and 13 to 15 hold three further
            ' states. Neither the feedback pass nor the configured-name pass writes any index of
            ' word 0, so whatever this block sets is what the finished table keeps.
            Define.GetActionName(9) = "系统在自动模式"
            Define.GetActionName(10) = "系统在半自动模式"
            Define.GetActionName(11) = "系统在手动模式"
            Define.GetActionName(12) = "公共报警应答位"  ''2014_7_28
            Define.GetActionName(13) = "轻载有效"
            Define.GetActionName(14) = "固定功率模式"
            Define.GetActionName(15) = "安全模式"
            ' Indices 16 to 31 are word 1. The enum loop below starts at word 2, so nothing else
            ' writes word 1 in this branch and it keeps this text.
            For Line = 0 To 15
                ' All sixteen indices from 16 to 31 get one identical string. The English branch
                ' gives word 1 sixteen separate texts (safe-shutdown alarms, their
                ' acknowledgements and several modes), so only in English does the text tell the
                ' bits of word 1 apart.
                Define.GetActionName(16 + Line) = "保留"
            Next

            ''=====
            Line_II = 16
            ' Here Line_II is the constant word size 16, so Line_II*k + Line is word k, bit Line.
            ' Each label is the member name of the enum whose value equals the bit number.
            ' Renaming a member changes the displayed text. A bit with no member of that value
            ' gets Nothing from Enum.GetName.
            For Line = 0 To 15
                ' JianKong2 to Jiankong63 map one to one to words 2 to 63, so the type's number is
                ' its word number. For example, JianKong2 value 3 lands at index 2*16+3 = 35.
                Define.GetActionName(Line_II * 2 + Line) = System.Enum.GetName(GetType(JianKong2), Line)
                ' In one pass of Line this loop writes bit Line of 83 different words: 62 low
                ' words, 18 words from 406 to 423, and words 530, 531 and 535. That makes 83 * 16
                ' = 1328 writes in all. No index is written twice, so filling the table bit by bit
                ' instead of word by word does not change the result. Enum.GetName throws
                ' ArgumentException if a GetType here names a type that is not an enum.
                Define.GetActionName(Line_II * 3 + Line) = System.Enum.GetName(GetType(JianKong3), Line)
                ' JianKong4 fills indices 64 to 79. The last pass later overwrites bits 9 to 15
                ' (73 to 79), so only the members valued 0 to 8 still show in word 4.
                Define.GetActionName(Line_II * 4 + Line) = System.Enum.GetName(GetType(JianKong4), Line)
                ' JianKong5 fills indices 80 to 95. Bits 0 and 1 (80 and 81) are later replaced by
                ' configured names 1 and 2, so the members valued 0 and 1 never reach the finished
                ' table.
                Define.GetActionName(Line_II * 5 + Line) = System.Enum.GetName(GetType(JianKong5), Line)
                ' JianKong6 and JianKong7 (indices 96 to 127) are overwritten in full by
                ' configured names 10 to 41. The same happens to JianKong14, 15, 21, 22, 29, 30,
                ' 34, 35, 53, 54, 61 and 62, so no member name of those enums stays in the table.
                Define.GetActionName(Line_II * 6 + Line) = System.Enum.GetName(GetType(JianKong6), Line)
                Define.GetActionName(Line_II * 7 + Line) = System.Enum.GetName(GetType(JianKong7), Line)
                ' JianKong8 fills indices 128 to 143. No later pass writes word 8, so all sixteen
                ' member names stay as the displayed texts.
                Define.GetActionName(Line_II * 8 + Line) = System.Enum.GetName(GetType(JianKong8), Line)
                ' JianKong9 fills indices 144 to 159. Bits 0 to 9 are later replaced by names 106
                ' to 115, so only the members valued 10 to 15 remain.
                Define.GetActionName(Line_II * 9 + Line) = System.Enum.GetName(GetType(JianKong9), Line)
                ' JianKong10 labels word 10 (indices 160 to 175), where the English list starts
                ' its second copy of the bus and generator texts. Nothing in this Sub ties
                ' JianKong10's members to JianKong2's, so each word's labels come only from its
                ' own enum.
                Define.GetActionName(Line_II * 10 + Line) = System.Enum.GetName(GetType(JianKong10), Line)
                ' VB identifiers are not case-sensitive, so the mixed Jiankong and JianKong
                ' spellings in these type names make no difference to the lookup.
                Define.GetActionName(Line_II * 11 + Line) = System.Enum.GetName(GetType(Jiankong11), Line)
                ' Jiankong12 fills indices 192 to 207. Bits 9 to 15 are later overwritten with the
                ' same configured input names as word 4, so the input bits read alike in words 4
                ' and 12.
                Define.GetActionName(Line_II * 12 + Line) = System.Enum.GetName(GetType(Jiankong12), Line)
                ' Jiankong13 fills indices 208 to 223. The last pass overwrites bits 0 and 1 and
                ' bits 7 to 15 of this word, so only bits 2 to 6 (indices 210 to 214) keep enum
                ' member names.
                Define.GetActionName(Line_II * 13 + Line) = System.Enum.GetName(GetType(Jiankong13), Line)
                Define.GetActionName(Line_II * 14 + Line) = System.Enum.GetName(GetType(JianKong14), Line)
                Define.GetActionName(Line_II * 15 + Line) = System.Enum.GetName(GetType(JianKong15), Line)
                ' Jiankong16 fills indices 256 to 271. Of these, only bit 7 (index 263) is
                ' replaced later, by name 115.
                Define.GetActionName(Line_II * 16 + Line) = System.Enum.GetName(GetType(Jiankong16), Line)
                Define.GetActionName(Line_II * 17 + Line) = System.Enum.GetName(GetType(JianKong17), Line)
                Define.GetActionName(Line_II * 18 + Line) = System.Enum.GetName(GetType(JianKong18), Line)
                ' Jiankong19 fills indices 304 to 319, and bits 9 to 15 (313 to 319) are later
                ' replaced by the configured input names.
                Define.GetActionName(Line_II * 19 + Line) = System.Enum.GetName(GetType(Jiankong19), Line)
                ' JianKong20 covers indices 320 to 335. Its bits 0 and 1 (320 and 321) are
                ' replaced by configured names 1 and 2 in the last pass. These are the same
                ' positions the English branch labels Input 8 Warn and Input 9 Warn.
                Define.GetActionName(Line_II * 20 + Line) = System.Enum.GetName(GetType(JianKong20), Line)
                Define.GetActionName(Line_II * 21 + Line) = System.Enum.GetName(GetType(JianKong21), Line)
                Define.GetActionName(Line_II * 22 + Line) = System.Enum.GetName(GetType(JianKong22), Line)
                Define.GetActionName(Line_II * 23 + Line) = System.Enum.GetName(GetType(JianKong23), Line)
                ' JianKong24 fills indices 384 to 399. Bits 0 to 9 are then replaced by names 106
                ' to 115, so members valued 10 to 15 are the only ones left in word 24.
                Define.GetActionName(Line_II * 24 + Line) = System.Enum.GetName(GetType(JianKong24), Line)
                Define.GetActionName(Line_II * 25 + Line) = System.Enum.GetName(GetType(JianKong25), Line)
                Define.GetActionName(Line_II * 26 + Line) = System.Enum.GetName(GetType(JianKong26), Line)
                Define.GetActionName(Line_II * 27 + Line) = System.Enum.GetName(GetType(Jiankong27), Line)
                ' JianKong28 fills indices 448 to 463. The last pass writes bits 0, 1 and 9 to 15,
                ' so bits 2 to 8 (indices 450 to 456) keep the member names.
                Define.GetActionName(Line_II * 28 + Line) = System.Enum.GetName(GetType(JianKong28), Line)
                Define.GetActionName(Line_II * 29 + Line) = System.Enum.GetName(GetType(JianKong29), Line)
                Define.GetActionName(Line_II * 30 + Line) = System.Enum.GetName(GetType(JianKong30), Line)
                ' JianKong31 fills indices 496 to 511. Only bits 8 to 10 (504 to 506) are replaced
                ' later, by names 113 to 115.
                Define.GetActionName(Line_II * 31 + Line) = System.Enum.GetName(GetType(JianKong31), Line)
                ' JianKong32 fills indices 512 to 527. Bits 0 to 9 are then overwritten by names
                ' 106 to 115, so only the members valued 10 to 15 keep their enum names here.
                Define.GetActionName(Line_II * 32 + Line) = System.Enum.GetName(GetType(JianKong32), Line)
                ' JianKong33 fills indices 528 to 543. The last pass rewrites bits 1 to 9 (529 to
                ' 537), so bit 0 and bits 10 to 15 keep the enum names.
                Define.GetActionName(Line_II * 33 + Line) = System.Enum.GetName(GetType(JianKong33), Line)
                Define.GetActionName(Line_II * 34 + Line) = System.Enum.GetName(GetType(JianKong34), Line)
                Define.GetActionName(Line_II * 35 + Line) = System.Enum.GetName(GetType(JianKong35), Line)
                ' JianKong36 to JianKong48 label words 36 to 48 (indices 576 to 783). In the
                ' English branch those words are Reserved except word 45. Here the displayed texts
                ' for the same bits depend only on what these enums define.
                Define.GetActionName(Line_II * 36 + Line) = System.Enum.GetName(GetType(JianKong36), Line)
                Define.GetActionName(Line_II * 37 + Line) = System.Enum.GetName(GetType(JianKong37), Line)
                Define.GetActionName(Line_II * 38 + Line) = System.Enum.GetName(GetType(JianKong38), Line)
                Define.GetActionName(Line_II * 39 + Line) = System.Enum.GetName(GetType(JianKong39), Line)
                Define.GetActionName(Line_II * 40 + Line) = System.Enum.GetName(GetType(JianKong40), Line)
                Define.GetActionName(Line_II * 41 + Line) = System.Enum.GetName(GetType(JianKong41), Line)
                Define.GetActionName(Line_II * 42 + Line) = System.Enum.GetName(GetType(JianKong42), Line)
                Define.GetActionName(Line_II * 43 + Line) = System.Enum.GetName(GetType(JianKong43), Line)
                Define.GetActionName(Line_II * 44 + Line) = System.Enum.GetName(GetType(JianKong44), Line)
                ' JianKong45 fills indices 720 to 735. The English branch fills this word with its
                ' own fixed texts instead, and no later pass writes it in either language.
                Define.GetActionName(Line_II * 45 + Line) = System.Enum.GetName(GetType(JianKong45), Line)
                Define.GetActionName(Line_II * 46 + Line) = System.Enum.GetName(GetType(JianKong46), Line)
                Define.GetActionName(Line_II * 47 + Line) = System.Enum.GetName(GetType(JianKong47), Line)
                Define.GetActionName(Line_II * 48 + Line) = System.Enum.GetName(GetType(JianKong48), Line)
                ' JianKong49 starts the range of words 49 to 63 (indices 784 to 1023). The last
                ' pass writes words 51 to 54, 56 and 59 to 63 in that range, so in those words
                ' only the bits it skips keep member names.
                Define.GetActionName(Line_II * 49 + Line) = System.Enum.GetName(GetType(JianKong49), Line)
                Define.GetActionName(Line_II * 50 + Line) = System.Enum.GetName(GetType(JianKong50), Line)
                Define.GetActionName(Line_II * 51 + Line) = System.Enum.GetName(GetType(JianKong51), Line)
                Define.GetActionName(Line_II * 52 + Line) = System.Enum.GetName(GetType(JianKong52), Line)
                Define.GetActionName(Line_II * 53 + Line) = System.Enum.GetName(GetType(JianKong53), Line)
                Define.GetActionName(Line_II * 54 + Line) = System.Enum.GetName(GetType(JianKong54), Line)
                Define.GetActionName(Line_II * 55 + Line) = System.Enum.GetName(GetType(JianKong55), Line)
                Define.GetActionName(Line_II * 56 + Line) = System.Enum.GetName(GetType(JianKong56), Line)
                Define.GetActionName(Line_II * 57 + Line) = System.Enum.GetName(GetType(JianKong57), Line)
                Define.GetActionName(Line_II * 58 + Line) = System.Enum.GetName(GetType(Jiankong58), Line)
                Define.GetActionName(Line_II * 59 + Line) = System.Enum.GetName(GetType(Jiankong59), Line)
                Define.GetActionName(Line_II * 60 + Line) = System.Enum.GetName(GetType(Jiankong60), Line)
                Define.GetActionName(Line_II * 61 + Line) = System.Enum.GetName(GetType(JianKong61), Line)
                Define.GetActionName(Line_II * 62 + Line) = System.Enum.GetName(GetType(JianKong62), Line)
                ' Jiankong63 fills indices 1008 to 1023, the end of the low range. Only bit 7
                ' (index 1015) is replaced later, by name 115.
                Define.GetActionName(Line_II * 63 + Line) = System.Enum.GetName(GetType(Jiankong63), Line)

                ' JianKong71 to JianKong88 map to words 406 to 423 (suffix + 335). For example,
                ' JianKong71 bit 0 is index 406*16 = 6496. The English branch fills the same words
                ' in six groups of three.
                Define.GetActionName(Line_II * 406 + Line) = System.Enum.GetName(GetType(JianKong71), Line)
                ' JianKong72 fills word 407 (indices 6512 to 6527). Neither later pass writes this
                ' word, nor words 406, 409, 410 or the other first and second words of each group.
                ' Their enum names therefore stay in full.
                Define.GetActionName(Line_II * 407 + Line) = System.Enum.GetName(GetType(JianKong72), Line)
                ' JianKong73 maps to word 408, and likewise 76, 79, 82, 85 and 88 map to words
                ' 411, 414, 417, 420 and 423. Bits 8 to 15 of those words are rewritten later from
                ' the configured names. Only bits 0 to 7 keep the enum names.
                Define.GetActionName(Line_II * 408 + Line) = System.Enum.GetName(GetType(JianKong73), Line)
                Define.GetActionName(Line_II * 409 + Line) = System.Enum.GetName(GetType(JianKong74), Line)
                Define.GetActionName(Line_II * 410 + Line) = System.Enum.GetName(GetType(JianKong75), Line)
                Define.GetActionName(Line_II * 411 + Line) = System.Enum.GetName(GetType(JianKong76), Line)
                Define.GetActionName(Line_II * 412 + Line) = System.Enum.GetName(GetType(JianKong77), Line)
                Define.GetActionName(Line_II * 413 + Line) = System.Enum.GetName(GetType(JianKong78), Line)
                Define.GetActionName(Line_II * 414 + Line) = System.Enum.GetName(GetType(JianKong79), Line)
                Define.GetActionName(Line_II * 415 + Line) = System.Enum.GetName(GetType(JianKong80), Line)
                Define.GetActionName(Line_II * 416 + Line) = System.Enum.GetName(GetType(JianKong81), Line)
                Define.GetActionName(Line_II * 417 + Line) = System.Enum.GetName(GetType(JianKong82), Line)
                Define.GetActionName(Line_II * 418 + Line) = System.Enum.GetName(GetType(JianKong83), Line)
                Define.GetActionName(Line_II * 419 + Line) = System.Enum.GetName(GetType(JianKong84), Line)
                Define.GetActionName(Line_II * 420 + Line) = System.Enum.GetName(GetType(JianKong85), Line)
                Define.GetActionName(Line_II * 421 + Line) = System.Enum.GetName(GetType(JianKong86), Line)
                Define.GetActionName(Line_II * 422 + Line) = System.Enum.GetName(GetType(JianKong87), Line)
                ' JianKong88 ends the run at word 423 (indices 6768 to 6783). The following enums
                ' drop the +335 offset: JianKong89 and JianKong90 go to words 530 and 531 (+441),
                ' and JianKong91 goes to 535 (+444). Each placement therefore has to be read from
                ' its own line.
                Define.GetActionName(Line_II * 423 + Line) = System.Enum.GetName(GetType(JianKong88), Line)
                '==== 2014_3_24
                Define.GetActionName(Line_II * 530 + Line) = System.Enum.GetName(GetType(JianKong89), Line)
                ' Together with the line above, this maps JianKong89 and JianKong90 to words 530
                ' and 531 (suffix + 441; indices 8480 and 8496 for bit 0). The second pass
                ' rewrites every bit of both words from the configured names, so these enum names
                ' do not remain in the table.
                Define.GetActionName(Line_II * 531 + Line) = System.Enum.GetName(GetType(JianKong90), Line)
                '==== 2014_4_16
                Define.GetActionName(Line_II * 535 + Line) = System.Enum.GetName(GetType(JianKong91), Line)
            Next
            '''====================================
            '' Common Cod Alarm and block and trip
        ElseIf InitValue(1) = 1 Then
            '' English Must be First
            Define.GetActionName(0) = "Common Alarm"
            ' This starts the English list at index 0. The later passes never write word 0, so
            ' these sixteen texts stay exactly as set for InitValue(1) = 1.
            Define.GetActionName(1) = "Common Warn Alarm"
            Define.GetActionName(2) = "Common Shutdown Alarm"
            Define.GetActionName(3) = "Common trip Alarm"
            Define.GetActionName(4) = "Common Block Alarm"
            ' Indices 5 to 8 acknowledge the alarm classes at 1 to 4 in the same order (bit n+4
            ' for bit n). The common alarm at bit 0 is acknowledged at bit 12, outside that run.
            Define.GetActionName(5) = "Common Warn Ack" ''2014_2_10
            Define.GetActionName(6) = "Common Shutdown Ack"
            Define.GetActionName(7) = "Common trip Ack"
            Define.GetActionName(8) = "Common Block Ack"
            ' Bits 9, 10 and 11 each name one system mode. The Chinese list puts its own mode
            ' texts at the same three indices, in the same order.
            Define.GetActionName(9) = "System In Auto Mode"
            Define.GetActionName(10) = "System In Semi Mode"
            Define.GetActionName(11) = "System In Manuel Mode"
            Define.GetActionName(12) = "Common Alarm Ack" ''2014_7_28
            ' Bits 13 to 15 complete word 0. The next block reaches word 1 through the value of
            ' Line_II instead of literal indices.
            Define.GetActionName(13) = "Light Load"
            Define.GetActionName(14) = "Constant power"
            Define.GetActionName(15) = "Safe Mode"

            ' In this branch Line_II is not a word size or a word number. It is a running index
            ' offset: each block adds 16, so the block at offset n*16 is word n. Starting at 16
            ' makes this first block word 1 (indices 16 to 31). Inserting or removing a block
            ' shifts every later word, and the configured-name pass at the end uses fixed word
            ' numbers.
            Line_II = 16

            ''================ Generator 1_8
            Define.GetActionName(Line_II * 1 + 0) = "Start Inhibit"
            ' With Line_II = 16, Line_II * 1 + k is just 16 + k, so Start Inhibit is index 16 and
            ' OffLoad Mode is index 31. The factor 1 leaves the index unchanged. Everything in
            ' this part is placed by the value held in Line_II.
            Define.GetActionName(Line_II * 1 + 1) = "Shutdown override"
            ' Bits 2 and 3 are the safe-shutdown and safe-trip alarms, and bits 4 and 5 are their
            ' acknowledgements. Here an alarm and its acknowledgement are 2 bits apart, not 4 as
            ' in word 0.
            Define.GetActionName(Line_II * 1 + 2) = "Common Safe Shutdown Alarm"
            Define.GetActionName(Line_II * 1 + 3) = "Common Safe trip Alarm"
            Define.GetActionName(Line_II * 1 + 4) = "Common Safe Shutdown Ack"
            Define.GetActionName(Line_II * 1 + 5) = "Common Safe trip Ack"
            ' Bits 6 to 10 name five operating modes. Word 45 bits 10 to 14 later hold an error
            ' text for each of these five modes in the same order, so a mode listed here has a
            ' matching position there.
            Define.GetActionName(Line_II * 1 + 6) = "Berth Mode"
            Define.GetActionName(Line_II * 1 + 7) = "In/Out Port Mode"
            Define.GetActionName(Line_II * 1 + 8) = "Voyage Mode"
            Define.GetActionName(Line_II * 1 + 9) = "Working Mode"
            Define.GetActionName(Line_II * 1 + 10) = "PTH Mode"
            Define.GetActionName(Line_II * 1 + 11) = "Reserved"
            Define.GetActionName(Line_II * 1 + 12) = "Reserved"
            Define.GetActionName(Line_II * 1 + 13) = "Normal Mode"
            Define.GetActionName(Line_II * 1 + 14) = "OnLoad Mode"
            Define.GetActionName(Line_II * 1 + 15) = "OffLoad Mode"

            ''====
            Line_II = Line_II + 16
            ' Word 2 (index 32). Words 2 to 9, 10 to 16, 17 to 24 and 25 to 32 each begin with the
            ' same bus and generator texts. They differ in the suffix of the input texts: "ELE
            ' Trip", "Trip", "Warn" and "Block". Words 33 to 35 list the inputs with "Active".
            Define.GetActionName(Line_II * 1 + 0) = "BUS Over Voltage1"
            ' Line_II is now 32, so the sixteen texts land at indices 32 to 47. The bus series has
            ' three stages each of over and under voltage and over and under frequency, twelve
            ' bits in all, and the generator voltage series starts at bit 12.
            Define.GetActionName(Line_II * 1 + 1) = "BUS Over Voltage2"
            Define.GetActionName(Line_II * 1 + 2) = "BUS Over Voltage3"
            Define.GetActionName(Line_II * 1 + 3) = "BUS Under Voltage1"
            Define.GetActionName(Line_II * 1 + 4) = "BUS Under Voltage2"
            Define.GetActionName(Line_II * 1 + 5) = "BUS Under Voltage3"
            Define.GetActionName(Line_II * 1 + 6) = "BUS Over Freq1"
            Define.GetActionName(Line_II * 1 + 7) = "BUS Over Freq2"
            Define.GetActionName(Line_II * 1 + 8) = "BUS Over Freq3"
            Define.GetActionName(Line_II * 1 + 9) = "BUS Under Freq1"
            Define.GetActionName(Line_II * 1 + 10) = "BUS Under Freq2"
            Define.GetActionName(Line_II * 1 + 11) = "BUS Under Freq3"
            Define.GetActionName(Line_II * 1 + 12) = "GEN Over Voltage1"
            Define.GetActionName(Line_II * 1 + 13) = "GEN Over Voltage2"
            ' Only two generator under-voltage stages fit in word 2. Stage 3 follows at word 3 bit
            ' 0 (index 48), so a word is not a closed set of related texts and a series can run on
            ' into the next word.
            Define.GetActionName(Line_II * 1 + 14) = "GEN Under Voltage1"
            Define.GetActionName(Line_II * 1 + 15) = "GEN Under Voltage2"

            ''=====  
            Line_II = Line_II + 16
            ' Line_II is 48 (word 3). This word finishes the generator voltage and frequency
            ' stages, then lists the four over-current stages at bits 7 to 10 (indices 55 to 58).
            Define.GetActionName(Line_II * 1 + 0) = "GEN Under Voltage3"
            Define.GetActionName(Line_II * 1 + 1) = "GEN Over Freq1"
            Define.GetActionName(Line_II * 1 + 2) = "GEN Over Freq2"
            Define.GetActionName(Line_II * 1 + 3) = "GEN Over Freq3"
            Define.GetActionName(Line_II * 1 + 4) = "GEN Under Freq1"
            Define.GetActionName(Line_II * 1 + 5) = "GEN Under Freq2"
            Define.GetActionName(Line_II * 1 + 6) = "GEN Under Freq3"
            Define.GetActionName(Line_II * 1 + 7) = "Over Current1"
            Define.GetActionName(Line_II * 1 + 8) = "Over Current2"
            Define.GetActionName(Line_II * 1 + 9) = "Over Current3"
            Define.GetActionName(Line_II * 1 + 10) = "Over Current4"
            ' Gen Frequency sits at bit 11 (index 59). The same text is at bit 11 of words 11, 18,
            ' 26, 50 and 58, the other copies of this word.
            Define.GetActionName(Line_II * 1 + 11) = "Gen Frequency"
            Define.GetActionName(Line_II * 1 + 12) = "Fast Over Current2"
            Define.GetActionName(Line_II * 1 + 13) = "Reverse Power1"
            Define.GetActionName(Line_II * 1 + 14) = "Reverse Power2"
            ' Over Power1 at bit 15 (index 63) is split from Over Power2, which opens word 4 at
            ' index 64.
            Define.GetActionName(Line_II * 1 + 15) = "Over Power1"

            ''======
            Line_II = Line_II + 16
            Define.GetActionName(Line_II * 1 + 0) = "Over Power2"
            Define.GetActionName(Line_II * 1 + 1) = "Phase Sequence Wrong"
            ' GB Close Fail and GB Open Fail are bits 2 and 3 (indices 66 and 67). They hold the
            ' same bits in every copy of this word: 12, 19, 27, 51 and 59.
            Define.GetActionName(Line_II * 1 + 2) = "GB Close Fail"
            Define.GetActionName(Line_II * 1 + 3) = "GB Open Fail"
            Define.GetActionName(Line_II * 1 + 4) = "Fail to Sync"
            ' Apart from the input texts, Zero Current and Unbalanced Current at bits 5 and 6
            ' (indices 69 and 70) are the only texts whose suffix changes between copies of this
            ' word. They read Trip in words 4, 12, 51 and 59, Warn in word 19 and Block in word
            ' 27.
            Define.GetActionName(Line_II * 1 + 5) = "Zero Current Trip"
            Define.GetActionName(Line_II * 1 + 6) = "Unbalanced Current Trip"
            Define.GetActionName(Line_II * 1 + 7) = "MSC ID Error"
            Define.GetActionName(Line_II * 1 + 8) = "Loss of Excition"
            ' Bits 9 to 15 of word 4 (indices 73 to 79) are replaced later by the configured input
            ' names 4 to 9 and 0. These texts show only when the pass at the end leaves them
            ' unchanged, which it does not.
            Define.GetActionName(Line_II * 1 + 9) = "Input 1 ELE Trip"
            Define.GetActionName(Line_II * 1 + 10) = "Input 2 ELE Trip"
            Define.GetActionName(Line_II * 1 + 11) = "Input 3 ELE Trip"
            ' Input 4 ELE Trip at index 76 becomes name 7. Bit 9+k takes name 4+k for k = 0 to 5,
            ' so index 73+k maps to name 4+k.
            Define.GetActionName(Line_II * 1 + 12) = "Input 4 ELE Trip"
            Define.GetActionName(Line_II * 1 + 13) = "Input 5 ELE Trip"
            Define.GetActionName(Line_II * 1 + 14) = "Input 6 ELE Trip"
            ' Index 79, Input 7 ELE Trip, is the one bit of this run not on the 4+k step. It is
            ' filled from name 0 by the single assignment that follows the first loop of the last
            ' pass.
            Define.GetActionName(Line_II * 1 + 15) = "Input 7 ELE Trip"

            ''=====
            Line_II = Line_II + 16
            ' Word 5 (index 80). Bits 0 and 1 are replaced later by configured names 1 and 2.
            Define.GetActionName(Line_II * 1 + 0) = "Input 8 ELE Trip"
            ' Index 81 becomes name 2. Indices 82 and 83 keep their fixed texts, because the last
            ' pass touches only bits 0 and 1 of word 5.
            Define.GetActionName(Line_II * 1 + 1) = "Input 9 ELE Trip"
            Define.GetActionName(Line_II * 1 + 2) = "BUS ROCOF"
            Define.GetActionName(Line_II * 1 + 3) = "BUS Vector Shift"
            ' Bits 4 to 15 (indices 84 to 95) are all Reserved. Word 52 repeats this layout
            ' exactly, while the trip copy, word 13, uses the same bits for NEL and PLC function
            ' texts.
            Define.GetActionName(Line_II * 1 + 4) = "Reserved"
            Define.GetActionName(Line_II * 1 + 5) = "Reserved"
            Define.GetActionName(Line_II * 1 + 6) = "Reserved"
            Define.GetActionName(Line_II * 1 + 7) = "Reserved"
            Define.GetActionName(Line_II * 1 + 8) = "Reserved"
            Define.GetActionName(Line_II * 1 + 9) = "Reserved"
            Define.GetActionName(Line_II * 1 + 10) = "Reserved"
            Define.GetActionName(Line_II * 1 + 11) = "Reserved"
            Define.GetActionName(Line_II * 1 + 12) = "Reserved"
            Define.GetActionName(Line_II * 1 + 13) = "Reserved"
            Define.GetActionName(Line_II * 1 + 14) = "Reserved"
            Define.GetActionName(Line_II * 1 + 15) = "Reserved"

            ''=====
            Line_II = Line_II + 16
            ' Word 6 (index 96) and word 7 below are fully replaced later by configured names 10
            ' to 25 and 26 to 41.
            Define.GetActionName(Line_II * 1 + 0) = "EX1 Input 1 ELE Trip"
            ' EX1 Input n sits at bit n-1 and is later replaced by name 9+n. For example, index 97
            ' here, EX1 Input 2, takes name 11.
            Define.GetActionName(Line_II * 1 + 1) = "EX1 Input 2 ELE Trip"
            Define.GetActionName(Line_II * 1 + 2) = "EX1 Input 3 ELE Trip"
            Define.GetActionName(Line_II * 1 + 3) = "EX1 Input 4 ELE Trip"
            Define.GetActionName(Line_II * 1 + 4) = "EX1 Input 5 ELE Trip"
            Define.GetActionName(Line_II * 1 + 5) = "EX1 Input 6 ELE Trip"
            Define.GetActionName(Line_II * 1 + 6) = "EX1 Input 7 ELE Trip"
            Define.GetActionName(Line_II * 1 + 7) = "EX1 Input 8 ELE Trip"
            Define.GetActionName(Line_II * 1 + 8) = "EX1 Input 9 ELE Trip"
            Define.GetActionName(Line_II * 1 + 9) = "EX1 Input 10 ELE Trip"
            Define.GetActionName(Line_II * 1 + 10) = "EX1 Input 11 ELE Trip"
            Define.GetActionName(Line_II * 1 + 11) = "EX1 Input 12 ELE Trip"
            Define.GetActionName(Line_II * 1 + 12) = "EX1 Input 13 ELE Trip"
            Define.GetActionName(Line_II * 1 + 13) = "EX1 Input 14 ELE Trip"
            Define.GetActionName(Line_II * 1 + 14) = "EX1 Input 15 ELE Trip"
            Define.GetActionName(Line_II * 1 + 15) = "EX1 Input 16 ELE Trip"

            ''=====
            Line_II = Line_II + 16
            ' Word 7 starts at index 112. EX2 Input n is later replaced by name 25+n, so index 112
            ' takes name 26 and index 127 takes name 41, the highest name in the extension ranges.
            Define.GetActionName(Line_II * 1 + 0) = "EX2 Input 1 ELE Trip"
            Define.GetActionName(Line_II * 1 + 1) = "EX2 Input 2 ELE Trip"
            Define.GetActionName(Line_II * 1 + 2) = "EX2 Input 3 ELE Trip"
            Define.GetActionName(Line_II * 1 + 3) = "EX2 Input 4 ELE Trip"
            Define.GetActionName(Line_II * 1 + 4) = "EX2 Input 5 ELE Trip"
            Define.GetActionName(Line_II * 1 + 5) = "EX2 Input 6 ELE Trip"
            Define.GetActionName(Line_II * 1 + 6) = "EX2 Input 7 ELE Trip"
            Define.GetActionName(Line_II * 1 + 7) = "EX2 Input 8 ELE Trip"
            Define.GetActionName(Line_II * 1 + 8) = "EX2 Input 9 ELE Trip"
            Define.GetActionName(Line_II * 1 + 9) = "EX2 Input 10 ELE Trip"
            Define.GetActionName(Line_II * 1 + 10) = "EX2 Input 11 ELE Trip"
            Define.GetActionName(Line_II * 1 + 11) = "EX2 Input 12 ELE Trip"
            Define.GetActionName(Line_II * 1 + 12) = "EX2 Input 13 ELE Trip"
            Define.GetActionName(Line_II * 1 + 13) = "EX2 Input 14 ELE Trip"
            Define.GetActionName(Line_II * 1 + 14) = "EX2 Input 15 ELE Trip"
            Define.GetActionName(Line_II * 1 + 15) = "EX2 Input 16 ELE Trip"

            ''=====
            Line_II = Line_II + 16
            ' Word 8 (index 128). No configured name is written to this word, so these texts
            ' remain as set.
            Define.GetActionName(Line_II * 1 + 0) = "DIN16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 1) = "DIN16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 2) = "DOUT16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 3) = "DOUT16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 4) = "LA16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 5) = "LA16-2 Com Fail"
            ' Bit 6 (index 134) is the last named text of the first run. Bits 7 to 10 are Reserved
            ' here, while word 16 uses the same four bits for PLC Function 10 and three GB and SC
            ' texts.
            Define.GetActionName(Line_II * 1 + 6) = "Loss of Phase" ''2014_1_10
            Define.GetActionName(Line_II * 1 + 7) = "Reserved"
            Define.GetActionName(Line_II * 1 + 8) = "Reserved"
            Define.GetActionName(Line_II * 1 + 9) = "Reserved"
            Define.GetActionName(Line_II * 1 + 10) = "Reserved"
            ' Engine Fault, MSC Module Lost, Short Circuit and Shutdown at bits 11 to 14 (indices
            ' 139 to 142) hold the same bits in words 16, 55 and 63. Word 23 uses bits 11 to 14
            ' for other texts.
            Define.GetActionName(Line_II * 1 + 11) = "Engine Fault"
            Define.GetActionName(Line_II * 1 + 12) = "MSC Module Lost"
            Define.GetActionName(Line_II * 1 + 13) = "Short Circuit"
            Define.GetActionName(Line_II * 1 + 14) = "Shutdown"
            Define.GetActionName(Line_II * 1 + 15) = "Reserved"

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            ''=====
            Line_II = Line_II + 16
            ' Word 9 (index 144). Bits 0 to 9 are replaced later by names 106 to 115, and bits 10
            ' to 15 stay "Reserved".
            Define.GetActionName(Line_II * 1 + 0) = "PLC Function 1"
            ' PLC Function n sits at bit n-1 and becomes name 105+n. For example, index 145, PLC
            ' Function 2, takes name 107.
            Define.GetActionName(Line_II * 1 + 1) = "PLC Function 2"
            Define.GetActionName(Line_II * 1 + 2) = "PLC Function 3"
            Define.GetActionName(Line_II * 1 + 3) = "PLC Function 4"
            Define.GetActionName(Line_II * 1 + 4) = "PLC Function 5"
            Define.GetActionName(Line_II * 1 + 5) = "PLC Function 6"
            Define.GetActionName(Line_II * 1 + 6) = "PLC Function 7"
            Define.GetActionName(Line_II * 1 + 7) = "PLC Function 8"
            Define.GetActionName(Line_II * 1 + 8) = "PLC Function 9"
            Define.GetActionName(Line_II * 1 + 9) = "PLC Function 10"
            ' The loop writes Reserved at indices 154 to 159. Only Line changes inside it, so
            ' Line_II keeps 144 and the next block still adds 16 from there.
            For Line = 10 To 15
                Define.GetActionName(Line_II * 1 + Line) = "Reserved"
            Next

            ''============ generator 1-8
            ''=====
            Line_II = Line_II + 16
            ' Word 10 (index 160) begins the group whose input texts end in "Trip".
            Define.GetActionName(Line_II * 1 + 0) = "BUS Over Voltage1"
            ' Each text in word 10 equals the one 128 indices earlier in word 2 (8 words * 16).
            ' The trip group covers only seven words, 10 to 16, because its PLC function texts sit
            ' inside words 13 and 16 instead of in a word of their own.
            Define.GetActionName(Line_II * 1 + 1) = "BUS Over Voltage2"
            Define.GetActionName(Line_II * 1 + 2) = "BUS Over Voltage3"
            Define.GetActionName(Line_II * 1 + 3) = "BUS Under Voltage1"
            Define.GetActionName(Line_II * 1 + 4) = "BUS Under Voltage2"
            Define.GetActionName(Line_II * 1 + 5) = "BUS Under Voltage3"
            Define.GetActionName(Line_II * 1 + 6) = "BUS Over Freq1"
            Define.GetActionName(Line_II * 1 + 7) = "BUS Over Freq2"
            Define.GetActionName(Line_II * 1 + 8) = "BUS Over Freq3"
            Define.GetActionName(Line_II * 1 + 9) = "BUS Under Freq1"
            Define.GetActionName(Line_II * 1 + 10) = "BUS Under Freq2"
            Define.GetActionName(Line_II * 1 + 11) = "BUS Under Freq3"
            Define.GetActionName(Line_II * 1 + 12) = "GEN Over Voltage1"
            Define.GetActionName(Line_II * 1 + 13) = "GEN Over Voltage2"
            Define.GetActionName(Line_II * 1 + 14) = "GEN Under Voltage1"
            Define.GetActionName(Line_II * 1 + 15) = "GEN Under Voltage2"

            ''=====  
            Line_II = Line_II + 16
            ' Index 176 starts word 11, which matches word 3 text for text. No later pass writes
            ' word 11, so all sixteen texts stay.
            Define.GetActionName(Line_II * 1 + 0) = "GEN Under Voltage3"
            Define.GetActionName(Line_II * 1 + 1) = "GEN Over Freq1"
            Define.GetActionName(Line_II * 1 + 2) = "GEN Over Freq2"
            Define.GetActionName(Line_II * 1 + 3) = "GEN Over Freq3"
            Define.GetActionName(Line_II * 1 + 4) = "GEN Under Freq1"
            Define.GetActionName(Line_II * 1 + 5) = "GEN Under Freq2"
            Define.GetActionName(Line_II * 1 + 6) = "GEN Under Freq3"
            Define.GetActionName(Line_II * 1 + 7) = "Over Current1"
            Define.GetActionName(Line_II * 1 + 8) = "Over Current2"
            Define.GetActionName(Line_II * 1 + 9) = "Over Current3"
            Define.GetActionName(Line_II * 1 + 10) = "Over Current4"
            Define.GetActionName(Line_II * 1 + 11) = "Gen Frequency"
            Define.GetActionName(Line_II * 1 + 12) = "Fast Over Current2"
            Define.GetActionName(Line_II * 1 + 13) = "Reverse Power1"
            Define.GetActionName(Line_II * 1 + 14) = "Reverse Power2"
            Define.GetActionName(Line_II * 1 + 15) = "Over Power1"

            ''======
            Line_II = Line_II + 16
            ' Word 12 begins at index 192 with the second Over Power stage, continuing from Over
            ' Power1 at word 11 bit 15.
            Define.GetActionName(Line_II * 1 + 0) = "Over Power2"
            Define.GetActionName(Line_II * 1 + 1) = "Phase Sequence Wrong"
            Define.GetActionName(Line_II * 1 + 2) = "GB Close Fail"
            Define.GetActionName(Line_II * 1 + 3) = "GB Open Fail"
            Define.GetActionName(Line_II * 1 + 4) = "Fail to Sync"
            Define.GetActionName(Line_II * 1 + 5) = "Zero Current Trip"
            Define.GetActionName(Line_II * 1 + 6) = "Unbalanced Current Trip"
            Define.GetActionName(Line_II * 1 + 7) = "MSC ID Error"
            Define.GetActionName(Line_II * 1 + 8) = "Loss of Excition"
            ' Word 12 bits 9 to 15 (indices 201 to 207) are replaced later by the configured input
            ' names.
            Define.GetActionName(Line_II * 1 + 9) = "Input 1 Trip"
            ' Index 202, Input 2 Trip, takes name 5, the same name as index 74 in word 4.
            Define.GetActionName(Line_II * 1 + 10) = "Input 2 Trip"
            Define.GetActionName(Line_II * 1 + 11) = "Input 3 Trip"
            Define.GetActionName(Line_II * 1 + 12) = "Input 4 Trip"
            Define.GetActionName(Line_II * 1 + 13) = "Input 5 Trip"
            Define.GetActionName(Line_II * 1 + 14) = "Input 6 Trip"
            Define.GetActionName(Line_II * 1 + 15) = "Input 7 Trip"

            ''=====
            Line_II = Line_II + 16
            ' Word 13 (index 208). Bits 0 and 1 become names 1 and 2, and bits 7 to 15 become PLC
            ' function names 106 to 114.
            Define.GetActionName(Line_II * 1 + 0) = "Input 8 Trip"
            Define.GetActionName(Line_II * 1 + 1) = "Input 9 Trip"
            Define.GetActionName(Line_II * 1 + 2) = "BUS ROCOF"
            Define.GetActionName(Line_II * 1 + 3) = "BUS Vector Shift"
            ' NEL 1 to NEL 3 Trip at bits 4 to 6 (indices 212 to 214) lie outside every
            ' configured-name range and keep these texts. In word 5, the ELE Trip copy, the same
            ' bits are Reserved.
            Define.GetActionName(Line_II * 1 + 4) = "NEL 1 Trip"
            Define.GetActionName(Line_II * 1 + 5) = "NEL 2 Trip"
            Define.GetActionName(Line_II * 1 + 6) = "NEL 3 Trip"
            ' PLC Function 1 is bit 7 here (index 215). The last pass fills bits 7 to 15 from
            ' names 106 to 114, so the number n in each fixed text corresponds to name 105+n, the
            ' same mapping as in word 9.
            Define.GetActionName(Line_II * 1 + 7) = "PLC Function 1"
            Define.GetActionName(Line_II * 1 + 8) = "PLC Function 2"
            Define.GetActionName(Line_II * 1 + 9) = "PLC Function 3"
            Define.GetActionName(Line_II * 1 + 10) = "PLC Function 4"
            Define.GetActionName(Line_II * 1 + 11) = "PLC Function 5"
            Define.GetActionName(Line_II * 1 + 12) = "PLC Function 6"
            Define.GetActionName(Line_II * 1 + 13) = "PLC Function 7"
            Define.GetActionName(Line_II * 1 + 14) = "PLC Function 8"
            Define.GetActionName(Line_II * 1 + 15) = "PLC Function 9"

            ''=====
            Line_II = Line_II + 16
            ' Words 14 and 15 (indices 224 to 255) are fully replaced later by the extension input
            ' names.
            Define.GetActionName(Line_II * 1 + 0) = "EX1 Input 1 Trip"
            ' Index 225 takes name 11. The trip copies use the same names 10 to 25 as the ELE Trip
            ' copies, so one configured name shows in words 6, 14, 21, 29, 34, 53 and 61.
            Define.GetActionName(Line_II * 1 + 1) = "EX1 Input 2 Trip"
            Define.GetActionName(Line_II * 1 + 2) = "EX1 Input 3 Trip"
            Define.GetActionName(Line_II * 1 + 3) = "EX1 Input 4 Trip"
            Define.GetActionName(Line_II * 1 + 4) = "EX1 Input 5 Trip"
            Define.GetActionName(Line_II * 1 + 5) = "EX1 Input 6 Trip"
            Define.GetActionName(Line_II * 1 + 6) = "EX1 Input 7 Trip"
            Define.GetActionName(Line_II * 1 + 7) = "EX1 Input 8 Trip"
            Define.GetActionName(Line_II * 1 + 8) = "EX1 Input 9 Trip"
            Define.GetActionName(Line_II * 1 + 9) = "EX1 Input 10 Trip"
            Define.GetActionName(Line_II * 1 + 10) = "EX1 Input 11 Trip"
            Define.GetActionName(Line_II * 1 + 11) = "EX1 Input 12 Trip"
            Define.GetActionName(Line_II * 1 + 12) = "EX1 Input 13 Trip"
            Define.GetActionName(Line_II * 1 + 13) = "EX1 Input 14 Trip"
            Define.GetActionName(Line_II * 1 + 14) = "EX1 Input 15 Trip"
            Define.GetActionName(Line_II * 1 + 15) = "EX1 Input 16 Trip"

            ''=====
            Line_II = Line_II + 16
            ' Index 240 (word 15 bit 0) takes name 26, like index 112 in word 7.
            Define.GetActionName(Line_II * 1 + 0) = "EX2 Input 1 Trip"
            Define.GetActionName(Line_II * 1 + 1) = "EX2 Input 2 Trip"
            Define.GetActionName(Line_II * 1 + 2) = "EX2 Input 3 Trip"
            Define.GetActionName(Line_II * 1 + 3) = "EX2 Input 4 Trip"
            Define.GetActionName(Line_II * 1 + 4) = "EX2 Input 5 Trip"
            Define.GetActionName(Line_II * 1 + 5) = "EX2 Input 6 Trip"
            Define.GetActionName(Line_II * 1 + 6) = "EX2 Input 7 Trip"
            Define.GetActionName(Line_II * 1 + 7) = "EX2 Input 8 Trip"
            Define.GetActionName(Line_II * 1 + 8) = "EX2 Input 9 Trip"
            Define.GetActionName(Line_II * 1 + 9) = "EX2 Input 10 Trip"
            Define.GetActionName(Line_II * 1 + 10) = "EX2 Input 11 Trip"
            Define.GetActionName(Line_II * 1 + 11) = "EX2 Input 12 Trip"
            Define.GetActionName(Line_II * 1 + 12) = "EX2 Input 13 Trip"
            Define.GetActionName(Line_II * 1 + 13) = "EX2 Input 14 Trip"
            Define.GetActionName(Line_II * 1 + 14) = "EX2 Input 15 Trip"
            Define.GetActionName(Line_II * 1 + 15) = "EX2 Input 16 Trip"

            ''=====
            Line_II = Line_II + 16
            ' Word 16 begins at index 256. Bits 0 to 6 match word 8, but unlike word 8 this word
            ' is written by the last pass, at bit 7.
            Define.GetActionName(Line_II * 1 + 0) = "DIN16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 1) = "DIN16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 2) = "DOUT16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 3) = "DOUT16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 4) = "LA16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 5) = "LA16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 6) = "Loss of Phase" ''2015_3_12
            ' Word 16 bit 7 (index 263) is replaced later by name 115.
            Define.GetActionName(Line_II * 1 + 7) = "PLC Function 10"
            ' GB Trip IN, GB Manual Open and SC Manual Open at bits 8 to 10 (indices 264 to 266)
            ' appear only in this word and in its mirror, word 63. No configured name reaches
            ' them.
            Define.GetActionName(Line_II * 1 + 8) = "GB Trip IN"
            Define.GetActionName(Line_II * 1 + 9) = "GB Manual Open"
            Define.GetActionName(Line_II * 1 + 10) = "SC Manual Open"
            Define.GetActionName(Line_II * 1 + 11) = "Engine Fault"
            Define.GetActionName(Line_II * 1 + 12) = "MSC Module Lost"
            Define.GetActionName(Line_II * 1 + 13) = "Short Circuit"
            Define.GetActionName(Line_II * 1 + 14) = "Shutdown"
            Define.GetActionName(Line_II * 1 + 15) = "Reserved"

            ''=====
            Line_II = Line_II + 16
            ' Word 17 (index 272) begins the group whose input texts end in "Warn".
            Define.GetActionName(Line_II * 1 + 0) = "BUS Over Voltage1"
            Define.GetActionName(Line_II * 1 + 1) = "BUS Over Voltage2"
            Define.GetActionName(Line_II * 1 + 2) = "BUS Over Voltage3"
            Define.GetActionName(Line_II * 1 + 3) = "BUS Under Voltage1"
            Define.GetActionName(Line_II * 1 + 4) = "BUS Under Voltage2"
            Define.GetActionName(Line_II * 1 + 5) = "BUS Under Voltage3"
            Define.GetActionName(Line_II * 1 + 6) = "BUS Over Freq1"
            Define.GetActionName(Line_II * 1 + 7) = "BUS Over Freq2"
            Define.GetActionName(Line_II * 1 + 8) = "BUS Over Freq3"
            Define.GetActionName(Line_II * 1 + 9) = "BUS Under Freq1"
            Define.GetActionName(Line_II * 1 + 10) = "BUS Under Freq2"
            Define.GetActionName(Line_II * 1 + 11) = "BUS Under Freq3"
            Define.GetActionName(Line_II * 1 + 12) = "GEN Over Voltage1"
            Define.GetActionName(Line_II * 1 + 13) = "GEN Over Voltage2"
            Define.GetActionName(Line_II * 1 + 14) = "GEN Under Voltage1"
            Define.GetActionName(Line_II * 1 + 15) = "GEN Under Voltage2"

            ''=====
            Line_II = Line_II + 16
            ' Word 18 starts at index 288 and matches words 3 and 11 text for text. No later pass
            ' writes it.
            Define.GetActionName(Line_II * 1 + 0) = "GEN Under Voltage3"
            Define.GetActionName(Line_II * 1 + 1) = "GEN Over Freq1"
            Define.GetActionName(Line_II * 1 + 2) = "GEN Over Freq2"
            Define.GetActionName(Line_II * 1 + 3) = "GEN Over Freq3"
            Define.GetActionName(Line_II * 1 + 4) = "GEN Under Freq1"
            Define.GetActionName(Line_II * 1 + 5) = "GEN Under Freq2"
            Define.GetActionName(Line_II * 1 + 6) = "GEN Under Freq3"
            Define.GetActionName(Line_II * 1 + 7) = "Over Current1"
            Define.GetActionName(Line_II * 1 + 8) = "Over Current2"
            Define.GetActionName(Line_II * 1 + 9) = "Over Current3"
            Define.GetActionName(Line_II * 1 + 10) = "Over Current4"
            Define.GetActionName(Line_II * 1 + 11) = "Gen Frequency"
            Define.GetActionName(Line_II * 1 + 12) = "Fast Over Current2"
            Define.GetActionName(Line_II * 1 + 13) = "Reverse Power1"
            Define.GetActionName(Line_II * 1 + 14) = "Reverse Power2"
            Define.GetActionName(Line_II * 1 + 15) = "Over Power1"

            ''=====
            Line_II = Line_II + 16
            ' Word 19 starts at index 304. Its bits 0 to 4, 7 and 8 match words 4 and 12.
            Define.GetActionName(Line_II * 1 + 0) = "Over Power2"
            Define.GetActionName(Line_II * 1 + 1) = "Phase Sequence Wrong"
            Define.GetActionName(Line_II * 1 + 2) = "GB Close Fail"
            Define.GetActionName(Line_II * 1 + 3) = "GB Open Fail"
            Define.GetActionName(Line_II * 1 + 4) = "Fail to Sync"
            ' Among the non-input texts of this word, only Zero Current and Unbalanced Current at
            ' bits 5 and 6 (indices 309 and 310) carry the Warn suffix.
            Define.GetActionName(Line_II * 1 + 5) = "Zero Current Warn"
            Define.GetActionName(Line_II * 1 + 6) = "Unbalanced Current Warn"
            Define.GetActionName(Line_II * 1 + 7) = "MSC ID Error"
            Define.GetActionName(Line_II * 1 + 8) = "Loss of Excition"
            ' Word 19 bits 9 to 15 (indices 313 to 319) are replaced later by the configured input
            ' names.
            Define.GetActionName(Line_II * 1 + 9) = "Input 1 Warn"
            Define.GetActionName(Line_II * 1 + 10) = "Input 2 Warn"
            Define.GetActionName(Line_II * 1 + 11) = "Input 3 Warn"
            ' Index 316, Input 4 Warn, takes name 7. The same name fills index 76 in word 4 and
            ' index 204 in word 12.
            Define.GetActionName(Line_II * 1 + 12) = "Input 4 Warn"
            Define.GetActionName(Line_II * 1 + 13) = "Input 5 Warn"
            Define.GetActionName(Line_II * 1 + 14) = "Input 6 Warn"
            Define.GetActionName(Line_II * 1 + 15) = "Input 7 Warn"

            ''=====
            Line_II = Line_II + 16
            ' Word 20 (index 320). Bits 0 and 1 are replaced later by names 1 and 2.
            Define.GetActionName(Line_II * 1 + 0) = "Input 8 Warn"
            Define.GetActionName(Line_II * 1 + 1) = "Input 9 Warn"
            Define.GetActionName(Line_II * 1 + 2) = "BUS ROCOF"
            Define.GetActionName(Line_II * 1 + 3) = "BUS Vector Shift"
            ' From bit 4 on, word 20 has NEL Warn texts at bits 4 to 6 (indices 324 to 326), three
            ' fault texts at 7 to 9, Engine Fault at bit 10 (index 330) and Reserved at 11 to 15.
            ' Only bits 0 and 1 of this word are rewritten later.
            Define.GetActionName(Line_II * 1 + 4) = "NEL 1 Warn"
            Define.GetActionName(Line_II * 1 + 5) = "NEL 2 Warn"
            Define.GetActionName(Line_II * 1 + 6) = "NEL 3 Warn"
            Define.GetActionName(Line_II * 1 + 7) = "P Unbalance"
            Define.GetActionName(Line_II * 1 + 8) = "Q Unbalance"
            Define.GetActionName(Line_II * 1 + 9) = "Feedback Fault"
            Define.GetActionName(Line_II * 1 + 10) = "Engine Fault"
            Define.GetActionName(Line_II * 1 + 11) = "Reserved"
            Define.GetActionName(Line_II * 1 + 12) = "Reserved"
            Define.GetActionName(Line_II * 1 + 13) = "Reserved"
            Define.GetActionName(Line_II * 1 + 14) = "Reserved"
            Define.GetActionName(Line_II * 1 + 15) = "Reserved"

            ''=====
            Line_II = Line_II + 16
            ' Words 21 and 22 (indices 336 to 367) are fully replaced later by the extension input
            ' names.
            Define.GetActionName(Line_II * 1 + 0) = "EX1 Input 1 Warn"
            ' Index 337 takes name 11, the same as index 97 in word 6.
            Define.GetActionName(Line_II * 1 + 1) = "EX1 Input 2 Warn"
            Define.GetActionName(Line_II * 1 + 2) = "EX1 Input 3 Warn"
            Define.GetActionName(Line_II * 1 + 3) = "EX1 Input 4 Warn"
            Define.GetActionName(Line_II * 1 + 4) = "EX1 Input 5 Warn"
            Define.GetActionName(Line_II * 1 + 5) = "EX1 Input 6 Warn"
            Define.GetActionName(Line_II * 1 + 6) = "EX1 Input 7 Warn"
            Define.GetActionName(Line_II * 1 + 7) = "EX1 Input 8 Warn"
            Define.GetActionName(Line_II * 1 + 8) = "EX1 Input 9 Warn"
            Define.GetActionName(Line_II * 1 + 9) = "EX1 Input 10 Warn"
            Define.GetActionName(Line_II * 1 + 10) = "EX1 Input 11 Warn"
            Define.GetActionName(Line_II * 1 + 11) = "EX1 Input 12 Warn"
            Define.GetActionName(Line_II * 1 + 12) = "EX1 Input 13 Warn"
            Define.GetActionName(Line_II * 1 + 13) = "EX1 Input 14 Warn"
            Define.GetActionName(Line_II * 1 + 14) = "EX1 Input 15 Warn"
            Define.GetActionName(Line_II * 1 + 15) = "EX1 Input 16 Warn"

            ''=====
            Line_II = Line_II + 16
            ' Word 22 begins at index 352, and all sixteen texts are replaced later by names 26 to
            ' 41.
            Define.GetActionName(Line_II * 1 + 0) = "EX2 Input 1 Warn"
            Define.GetActionName(Line_II * 1 + 1) = "EX2 Input 2 Warn"
            Define.GetActionName(Line_II * 1 + 2) = "EX2 Input 3 Warn"
            Define.GetActionName(Line_II * 1 + 3) = "EX2 Input 4 Warn"
            Define.GetActionName(Line_II * 1 + 4) = "EX2 Input 5 Warn"
            Define.GetActionName(Line_II * 1 + 5) = "EX2 Input 6 Warn"
            Define.GetActionName(Line_II * 1 + 6) = "EX2 Input 7 Warn"
            Define.GetActionName(Line_II * 1 + 7) = "EX2 Input 8 Warn"
            Define.GetActionName(Line_II * 1 + 8) = "EX2 Input 9 Warn"
            Define.GetActionName(Line_II * 1 + 9) = "EX2 Input 10 Warn"
            Define.GetActionName(Line_II * 1 + 10) = "EX2 Input 11 Warn"
            Define.GetActionName(Line_II * 1 + 11) = "EX2 Input 12 Warn"
            Define.GetActionName(Line_II * 1 + 12) = "EX2 Input 13 Warn"
            Define.GetActionName(Line_II * 1 + 13) = "EX2 Input 14 Warn"
            Define.GetActionName(Line_II * 1 + 14) = "EX2 Input 15 Warn"
            Define.GetActionName(Line_II * 1 + 15) = "EX2 Input 16 Warn"

            ''=====
            Line_II = Line_II + 16
            ' Word 23 (index 368). No configured name is written to this word.
            Define.GetActionName(Line_II * 1 + 0) = "DIN16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 1) = "DIN16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 2) = "DOUT16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 3) = "DOUT16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 4) = "LA16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 5) = "LA16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 6) = "Loss Of Phase"
            ' Bits 7 to 15 of word 23 (indices 375 to 383) form a list of their own, unlike the
            ' same bits in words 8 and 16. None of them is written by the last pass.
            Define.GetActionName(Line_II * 1 + 7) = "Power Supply High"
            Define.GetActionName(Line_II * 1 + 8) = "Power Supply Low"
            Define.GetActionName(Line_II * 1 + 9) = "Frequency error"
            Define.GetActionName(Line_II * 1 + 10) = "Feedback Fault"
            Define.GetActionName(Line_II * 1 + 11) = "Stop Failure"
            Define.GetActionName(Line_II * 1 + 12) = "MSC Module Lost"
            Define.GetActionName(Line_II * 1 + 13) = "Unload Fault"
            Define.GetActionName(Line_II * 1 + 14) = "IXVAVIK000 Com Fail"
            Define.GetActionName(Line_II * 1 + 15) = "TALDAVEX9000 Com Fail"

            ''=====
            Line_II = Line_II + 16
            ' Word 24 (index 384). Bits 0 to 9 are replaced later by names 106 to 115.
            Define.GetActionName(Line_II * 1 + 0) = "PLC Function 1"
            Define.GetActionName(Line_II * 1 + 1) = "PLC Function 2"
            Define.GetActionName(Line_II * 1 + 2) = "PLC Function 3"
            Define.GetActionName(Line_II * 1 + 3) = "PLC Function 4"
            Define.GetActionName(Line_II * 1 + 4) = "PLC Function 5"
            Define.GetActionName(Line_II * 1 + 5) = "PLC Function 6"
            Define.GetActionName(Line_II * 1 + 6) = "PLC Function 7"
            Define.GetActionName(Line_II * 1 + 7) = "PLC Function 8"
            Define.GetActionName(Line_II * 1 + 8) = "PLC Function 9"
            Define.GetActionName(Line_II * 1 + 9) = "PLC Function 10"
            ' Bits 10 to 12 (indices 394 to 396) are Reserved. Bits 13 to 15 hold three texts that
            ' appear at these bits in no other word of the English list.
            Define.GetActionName(Line_II * 1 + 10) = "Reserved"
            Define.GetActionName(Line_II * 1 + 11) = "Reserved"
            Define.GetActionName(Line_II * 1 + 12) = "Reserved"
            Define.GetActionName(Line_II * 1 + 13) = "Engine Fault"
            Define.GetActionName(Line_II * 1 + 14) = "HMP300 Com Fail"
            Define.GetActionName(Line_II * 1 + 15) = "Gens Capacity Lack"

            ''=====
            Line_II = Line_II + 16
            ' Word 25 (index 400) begins the group whose input texts end in "Block".
            Define.GetActionName(Line_II * 1 + 0) = "BUS Over Voltage1"
            Define.GetActionName(Line_II * 1 + 1) = "BUS Over Voltage2"
            Define.GetActionName(Line_II * 1 + 2) = "BUS Over Voltage3"
            Define.GetActionName(Line_II * 1 + 3) = "BUS Under Voltage1"
            Define.GetActionName(Line_II * 1 + 4) = "BUS Under Voltage2"
            Define.GetActionName(Line_II * 1 + 5) = "BUS Under Voltage3"
            Define.GetActionName(Line_II * 1 + 6) = "BUS Over Freq1"
            Define.GetActionName(Line_II * 1 + 7) = "BUS Over Freq2"
            Define.GetActionName(Line_II * 1 + 8) = "BUS Over Freq3"
            Define.GetActionName(Line_II * 1 + 9) = "BUS Under Freq1"
            Define.GetActionName(Line_II * 1 + 10) = "BUS Under Freq2"
            Define.GetActionName(Line_II * 1 + 11) = "BUS Under Freq3"
            Define.GetActionName(Line_II * 1 + 12) = "GEN Over Voltage1"
            Define.GetActionName(Line_II * 1 + 13) = "GEN Over Voltage2"
            Define.GetActionName(Line_II * 1 + 14) = "GEN Under Voltage1"
            Define.GetActionName(Line_II * 1 + 15) = "GEN Under Voltage2"

            ''=====
            Line_II = Line_II + 16
            ' Word 26 starts at index 416 and matches words 3, 11 and 18. No later pass writes it.
            Define.GetActionName(Line_II * 1 + 0) = "GEN Under Voltage3"
            Define.GetActionName(Line_II * 1 + 1) = "GEN Over Freq1"
            Define.GetActionName(Line_II * 1 + 2) = "GEN Over Freq2"
            Define.GetActionName(Line_II * 1 + 3) = "GEN Over Freq3"
            Define.GetActionName(Line_II * 1 + 4) = "GEN Under Freq1"
            Define.GetActionName(Line_II * 1 + 5) = "GEN Under Freq2"
            Define.GetActionName(Line_II * 1 + 6) = "GEN Under Freq3"
            Define.GetActionName(Line_II * 1 + 7) = "Over Current1"
            Define.GetActionName(Line_II * 1 + 8) = "Over Current2"
            Define.GetActionName(Line_II * 1 + 9) = "Over Current3"
            Define.GetActionName(Line_II * 1 + 10) = "Over Current4"
            Define.GetActionName(Line_II * 1 + 11) = "Gen Frequency"
            Define.GetActionName(Line_II * 1 + 12) = "Fast Over Current2"
            Define.GetActionName(Line_II * 1 + 13) = "Reverse Power1"
            Define.GetActionName(Line_II * 1 + 14) = "Reverse Power2"
            Define.GetActionName(Line_II * 1 + 15) = "Over Power1"

            ''=====
            Line_II = Line_II + 16
            ' Word 27 starts at index 432. Zero Current and Unbalanced Current carry the Block
            ' suffix at bits 5 and 6 (indices 437 and 438).
            Define.GetActionName(Line_II * 1 + 0) = "Over Power2"
            Define.GetActionName(Line_II * 1 + 1) = "Phase Sequence Wrong"
            Define.GetActionName(Line_II * 1 + 2) = "GB Close Fail"
            Define.GetActionName(Line_II * 1 + 3) = "GB Open Fail"
            Define.GetActionName(Line_II * 1 + 4) = "Fail to Sync"
            Define.GetActionName(Line_II * 1 + 5) = "Zero Current Block"
            Define.GetActionName(Line_II * 1 + 6) = "Unbalanced Current Block"
            Define.GetActionName(Line_II * 1 + 7) = "MSC ID Error"
            Define.GetActionName(Line_II * 1 + 8) = "Loss of Excition"
            ' Word 27 bits 9 to 15 (indices 441 to 447) are replaced later by the configured input
            ' names.
            Define.GetActionName(Line_II * 1 + 9) = "Input 1 Block"
            Define.GetActionName(Line_II * 1 + 10) = "Input 2 Block"
            Define.GetActionName(Line_II * 1 + 11) = "Input 3 Block"
            ' Index 444, Input 4 Block, takes name 7, as index 76 does in word 4.
            Define.GetActionName(Line_II * 1 + 12) = "Input 4 Block"
            Define.GetActionName(Line_II * 1 + 13) = "Input 5 Block"
            Define.GetActionName(Line_II * 1 + 14) = "Input 6 Block"
            Define.GetActionName(Line_II * 1 + 15) = "Input 7 Block"

            ''=====
            Line_II = Line_II + 16
            ' Word 28 (index 448). Bits 0 and 1 become names 1 and 2, and bits 9 to 15 become
            ' names 106 to 112.
            Define.GetActionName(Line_II * 1 + 0) = "Input 8 Block"
            Define.GetActionName(Line_II * 1 + 1) = "Input 9 Block"
            Define.GetActionName(Line_II * 1 + 2) = "BUS ROCOF"
            Define.GetActionName(Line_II * 1 + 3) = "BUS Vector Shift"
            ' Input 12 Block and Input 13 Block at bits 4 and 5 (indices 452 and 453) lie outside
            ' every configured-name range, so they always show these fixed texts.
            Define.GetActionName(Line_II * 1 + 4) = "Input 12 Block"
            Define.GetActionName(Line_II * 1 + 5) = "Input 13 Block"
            ' Start Fault Block, BUS Input Block and F/V Fault at bits 6 to 8 (indices 454 to 456)
            ' are likewise never rewritten.
            Define.GetActionName(Line_II * 1 + 6) = "Start Fault Block"
            Define.GetActionName(Line_II * 1 + 7) = "BUS Input Block"
            Define.GetActionName(Line_II * 1 + 8) = "F/V Fault"
            ' PLC Function 1 is bit 9 in this word (index 457), and only seven functions fit.
            ' Functions 8 to 10 continue at word 31 bits 8 to 10.
            Define.GetActionName(Line_II * 1 + 9) = "PLC Function 1"
            Define.GetActionName(Line_II * 1 + 10) = "PLC Function 2"
            Define.GetActionName(Line_II * 1 + 11) = "PLC Function 3"
            Define.GetActionName(Line_II * 1 + 12) = "PLC Function 4"
            Define.GetActionName(Line_II * 1 + 13) = "PLC Function 5"
            Define.GetActionName(Line_II * 1 + 14) = "PLC Function 6"
            Define.GetActionName(Line_II * 1 + 15) = "PLC Function 7"

            ''=====
            Line_II = Line_II + 16
            ' Words 29 and 30 (indices 464 to 495) are fully replaced later by the extension input
            ' names.
            Define.GetActionName(Line_II * 1 + 0) = "EX1 Input 1 Block"
            ' Index 465 takes name 11, like index 97 in word 6.
            Define.GetActionName(Line_II * 1 + 1) = "EX1 Input 2 Block"
            Define.GetActionName(Line_II * 1 + 2) = "EX1 Input 3 Block"
            Define.GetActionName(Line_II * 1 + 3) = "EX1 Input 4 Block"
            Define.GetActionName(Line_II * 1 + 4) = "EX1 Input 5 Block"
            Define.GetActionName(Line_II * 1 + 5) = "EX1 Input 6 Block"
            Define.GetActionName(Line_II * 1 + 6) = "EX1 Input 7 Block"
            Define.GetActionName(Line_II * 1 + 7) = "EX1 Input 8 Block"
            Define.GetActionName(Line_II * 1 + 8) = "EX1 Input 9 Block"
            Define.GetActionName(Line_II * 1 + 9) = "EX1 Input 10 Block"
            Define.GetActionName(Line_II * 1 + 10) = "EX1 Input 11 Block"
            Define.GetActionName(Line_II * 1 + 11) = "EX1 Input 12 Block"
            Define.GetActionName(Line_II * 1 + 12) = "EX1 Input 13 Block"
            Define.GetActionName(Line_II * 1 + 13) = "EX1 Input 14 Block"
            Define.GetActionName(Line_II * 1 + 14) = "EX1 Input 15 Block"
            Define.GetActionName(Line_II * 1 + 15) = "EX1 Input 16 Block"

            ''=====
            Line_II = Line_II + 16
            ' Word 30 begins at index 480, which takes name 26.
            Define.GetActionName(Line_II * 1 + 0) = "EX2 Input 1 Block"
            Define.GetActionName(Line_II * 1 + 1) = "EX2 Input 2 Block"
            Define.GetActionName(Line_II * 1 + 2) = "EX2 Input 3 Block"
            Define.GetActionName(Line_II * 1 + 3) = "EX2 Input 4 Block"
            Define.GetActionName(Line_II * 1 + 4) = "EX2 Input 5 Block"
            Define.GetActionName(Line_II * 1 + 5) = "EX2 Input 6 Block"
            Define.GetActionName(Line_II * 1 + 6) = "EX2 Input 7 Block"
            Define.GetActionName(Line_II * 1 + 7) = "EX2 Input 8 Block"
            Define.GetActionName(Line_II * 1 + 8) = "EX2 Input 9 Block"
            Define.GetActionName(Line_II * 1 + 9) = "EX2 Input 10 Block"
            Define.GetActionName(Line_II * 1 + 10) = "EX2 Input 11 Block"
            Define.GetActionName(Line_II * 1 + 11) = "EX2 Input 12 Block"
            Define.GetActionName(Line_II * 1 + 12) = "EX2 Input 13 Block"
            Define.GetActionName(Line_II * 1 + 13) = "EX2 Input 14 Block"
            Define.GetActionName(Line_II * 1 + 14) = "EX2 Input 15 Block"
            Define.GetActionName(Line_II * 1 + 15) = "EX2 Input 16 Block"

            ''=====
            Line_II = Line_II + 16
            ' Word 31 (index 496). Bits 8 to 10 are replaced later by names 113 to 115.
            Define.GetActionName(Line_II * 1 + 0) = "DIN16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 1) = "DIN16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 2) = "DOUT16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 3) = "DOUT16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 4) = "LA16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 5) = "LA16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 6) = "Loss of Phase"
            ' Engine Fault is bit 7 here (index 503), not bit 11, because bits 8 to 10 take the
            ' overflow PLC functions. MSC Module Lost keeps bit 12, as in words 8 and 16.
            Define.GetActionName(Line_II * 1 + 7) = "Engine Fault"
            Define.GetActionName(Line_II * 1 + 8) = "PLC Function 8"
            Define.GetActionName(Line_II * 1 + 9) = "PLC Function 9"
            Define.GetActionName(Line_II * 1 + 10) = "PLC Function 10"
            Define.GetActionName(Line_II * 1 + 11) = "Reserved"
            Define.GetActionName(Line_II * 1 + 12) = "MSC Module Lost"
            Define.GetActionName(Line_II * 1 + 13) = "Reserved"
            Define.GetActionName(Line_II * 1 + 14) = "Reserved"
            Define.GetActionName(Line_II * 1 + 15) = "Reserved"

            ''=====
            Line_II = Line_II + 16
            ' Word 32 (index 512). Bits 0 to 9 are replaced later by names 106 to 115.
            Define.GetActionName(Line_II * 1 + 0) = "PLC Function 1"
            Define.GetActionName(Line_II * 1 + 1) = "PLC Function 2"
            Define.GetActionName(Line_II * 1 + 2) = "PLC Function 3"
            Define.GetActionName(Line_II * 1 + 3) = "PLC Function 4"
            Define.GetActionName(Line_II * 1 + 4) = "PLC Function 5"
            Define.GetActionName(Line_II * 1 + 5) = "PLC Function 6"
            Define.GetActionName(Line_II * 1 + 6) = "PLC Function 7"
            Define.GetActionName(Line_II * 1 + 7) = "PLC Function 8"
            Define.GetActionName(Line_II * 1 + 8) = "PLC Function 9"
            Define.GetActionName(Line_II * 1 + 9) = "PLC Function 10"
            ' The loop writes Reserved at indices 522 to 527. Only Line changes, so Line_II stays
            ' 512.
            For Line = 10 To 15
                Define.GetActionName(Line_II * 1 + Line) = "Reserved"
            Next

            ''=====
            Line_II = Line_II + 16
            ' Word 33 (index 528). Bits 1 to 9 are replaced later by names 4 to 9 and 0 to 2. Bit
            ' 0 and bits 10 to 13 keep these texts.
            Define.GetActionName(Line_II * 1 + 0) = "Alarm Inhibit"
            Define.GetActionName(Line_II * 1 + 1) = "Input 1 Active"
            Define.GetActionName(Line_II * 1 + 2) = "Input 2 Active"
            ' Input 3 Active at index 531 takes name 6. In this word bit 1+k takes name 4+k, eight
            ' bits lower than the 9+k used in words 4, 12, 19, 27, 51 and 59.
            Define.GetActionName(Line_II * 1 + 3) = "Input 3 Active"
            Define.GetActionName(Line_II * 1 + 4) = "Input 4 Active"
            Define.GetActionName(Line_II * 1 + 5) = "Input 5 Active"
            Define.GetActionName(Line_II * 1 + 6) = "Input 6 Active"
            ' Input 7 Active at index 535 takes name 0. It comes from the second loop for this
            ' word in the last pass, which starts at bit 7.
            Define.GetActionName(Line_II * 1 + 7) = "Input 7 Active"
            Define.GetActionName(Line_II * 1 + 8) = "Input 8 Active"
            Define.GetActionName(Line_II * 1 + 9) = "Input 9 Active"
            Define.GetActionName(Line_II * 1 + 10) = "Input 10 Active"
            Define.GetActionName(Line_II * 1 + 11) = "Input 11 Active"
            Define.GetActionName(Line_II * 1 + 12) = "Input 12 Active"
            Define.GetActionName(Line_II * 1 + 13) = "Input 13 Active"
            ' Bits 14 and 15 (indices 542 and 543) are Reserved, and no later pass writes them.
            Define.GetActionName(Line_II * 1 + 14) = "Reserved"
            Define.GetActionName(Line_II * 1 + 15) = "Reserved"

            ''=====
            Line_II = Line_II + 16
            ' Word 34 (index 544) sets bits 0 to 14 here. Bit 15 is written only by the
            ' configured-name pass, which fills all 16 bits of this word.
            Define.GetActionName(Line_II * 1 + 0) = "EX1 Input 1 Active"
            ' Index 545 takes name 11, and index 544 before it takes name 10.
            Define.GetActionName(Line_II * 1 + 1) = "EX1 Input 2 Active"
            Define.GetActionName(Line_II * 1 + 2) = "EX1 Input 3 Active"
            Define.GetActionName(Line_II * 1 + 3) = "EX1 Input 4 Active"
            Define.GetActionName(Line_II * 1 + 4) = "EX1 Input 5 Active"
            Define.GetActionName(Line_II * 1 + 5) = "EX1 Input 6 Active"
            Define.GetActionName(Line_II * 1 + 6) = "EX1 Input 7 Active"
            Define.GetActionName(Line_II * 1 + 7) = "EX1 Input 8 Active"
            Define.GetActionName(Line_II * 1 + 8) = "EX1 Input 9 Active"
            Define.GetActionName(Line_II * 1 + 9) = "EX1 Input 10 Active"
            Define.GetActionName(Line_II * 1 + 10) = "EX1 Input 11 Active"
            Define.GetActionName(Line_II * 1 + 11) = "EX1 Input 12 Active"
            Define.GetActionName(Line_II * 1 + 12) = "EX1 Input 13 Active"
            Define.GetActionName(Line_II * 1 + 13) = "EX1 Input 14 Active"
            Define.GetActionName(Line_II * 1 + 14) = "EX1 Input 15 Active"

            ''=====
            Line_II = Line_II + 16
            ' Word 35 (index 560). As in word 34, bit 15 comes only from the configured-name pass
            ' (name 41).
            Define.GetActionName(Line_II * 1 + 0) = "EX2 Input 1 Active"
            ' Index 561 takes name 27, and index 574, EX2 Input 15 Active, takes name 40.
            Define.GetActionName(Line_II * 1 + 1) = "EX2 Input 2 Active"
            Define.GetActionName(Line_II * 1 + 2) = "EX2 Input 3 Active"
            Define.GetActionName(Line_II * 1 + 3) = "EX2 Input 4 Active"
            Define.GetActionName(Line_II * 1 + 4) = "EX2 Input 5 Active"
            Define.GetActionName(Line_II * 1 + 5) = "EX2 Input 6 Active"
            Define.GetActionName(Line_II * 1 + 6) = "EX2 Input 7 Active"
            Define.GetActionName(Line_II * 1 + 7) = "EX2 Input 8 Active"
            Define.GetActionName(Line_II * 1 + 8) = "EX2 Input 9 Active"
            Define.GetActionName(Line_II * 1 + 9) = "EX2 Input 10 Active"
            Define.GetActionName(Line_II * 1 + 10) = "EX2 Input 11 Active"
            Define.GetActionName(Line_II * 1 + 11) = "EX2 Input 12 Active"
            Define.GetActionName(Line_II * 1 + 12) = "EX2 Input 13 Active"
            Define.GetActionName(Line_II * 1 + 13) = "EX2 Input 14 Active"
            Define.GetActionName(Line_II * 1 + 14) = "EX2 Input 15 Active"

            ''=====
            Line_II = Line_II + 16
            ' Indices 576 to 576+447 = 1023 cover words 36 to 63 (1023 = 64*16-1). This fill has
            ' to stay before the blocks at 720 and 784, which overwrite parts of it. Placed after
            ' them, it would wipe words 45 and 49 to 63. Words 36 to 44, 46 to 48 and bit 15 of
            ' word 45 keep "Reserved".
            For Line = 0 To 447
                ' 448 = 28 * 16, so the loop sets the 448 entries from index 576 to 1023
                ' inclusive. Of these, only the two absolute blocks below change any.
                Define.GetActionName(Line_II * 1 + Line) = "Reserved"
            Next

            ''=====
            Line_II = 720
            ' Line_II is set to an absolute index again, not added to the previous one. 720 =
            ' 45*16, so this block is bits 0 to 14 of word 45. Bit 15 (index 735) keeps the
            ' "Reserved" text from the fill above.
            Define.GetActionName(Line_II * 1 + 0) = "Volt THD"
            Define.GetActionName(Line_II * 1 + 1) = "Volt SHD"
            Define.GetActionName(Line_II * 1 + 2) = "Current THD"
            Define.GetActionName(Line_II * 1 + 3) = "Current SHD"
            ' Bus ID Config Err (index 724) and the five BTB feedback texts at bits 5 to 9
            ' (indices 725 to 729) are fixed. No configured name reaches word 45.
            Define.GetActionName(Line_II * 1 + 4) = "Bus ID Config Err"
            Define.GetActionName(Line_II * 1 + 5) = "BTB0 Feedback Fail"
            Define.GetActionName(Line_II * 1 + 6) = "BTB1 Feedback Fail"
            Define.GetActionName(Line_II * 1 + 7) = "BTB2 Feedback Fail"
            Define.GetActionName(Line_II * 1 + 8) = "BTB3 Feedback Fail"
            Define.GetActionName(Line_II * 1 + 9) = "BTB4 Feedback Fail"
            ' Bits 10 to 14 (indices 730 to 734) hold an error text for each of the five modes
            ' named in word 1 bits 6 to 10, in the same order.
            Define.GetActionName(Line_II * 1 + 10) = "Berth Mode Error"
            Define.GetActionName(Line_II * 1 + 11) = "In/Out Port Mode Error"
            Define.GetActionName(Line_II * 1 + 12) = "Voyage Mode Error"
            Define.GetActionName(Line_II * 1 + 13) = "Working Mode Error"
            Define.GetActionName(Line_II * 1 + 14) = "PTH Mode Error"

            ''=====
            Line_II = 784
            ' 784 = 49*16, so this starts word 49. Words 49 to 63 repeat the layout of words 2 to
            ' 16, 47 words later: word 55 matches word 8 and word 63 matches word 16. The
            ' configured-name pass treats words 51, 52, 53, 56, 59, 60, 61 and 63 like 4, 5, 6, 9,
            ' 12, 13, 14 and 16, so a bit moved in one copy has to move in the other.
            Define.GetActionName(Line_II * 1 + 0) = "BUS Over Voltage1"
            ' Index 784 + k is word 2's index 32 + k plus 752 (47 * 16). So word 49 bit 1 at index
            ' 785 mirrors word 2 bit 1 at index 33.
            Define.GetActionName(Line_II * 1 + 1) = "BUS Over Voltage2"
            Define.GetActionName(Line_II * 1 + 2) = "BUS Over Voltage3"
            Define.GetActionName(Line_II * 1 + 3) = "BUS Under Voltage1"
            Define.GetActionName(Line_II * 1 + 4) = "BUS Under Voltage2"
            Define.GetActionName(Line_II * 1 + 5) = "BUS Under Voltage3"
            Define.GetActionName(Line_II * 1 + 6) = "BUS Over Freq1"
            Define.GetActionName(Line_II * 1 + 7) = "BUS Over Freq2"
            Define.GetActionName(Line_II * 1 + 8) = "BUS Over Freq3"
            Define.GetActionName(Line_II * 1 + 9) = "BUS Under Freq1"
            Define.GetActionName(Line_II * 1 + 10) = "BUS Under Freq2"
            Define.GetActionName(Line_II * 1 + 11) = "BUS Under Freq3"
            Define.GetActionName(Line_II * 1 + 12) = "GEN Over Voltage1"
            Define.GetActionName(Line_II * 1 + 13) = "GEN Over Voltage2"
            Define.GetActionName(Line_II * 1 + 14) = "GEN Under Voltage1"
            Define.GetActionName(Line_II * 1 + 15) = "GEN Under Voltage2"

            ''=====
            Line_II = Line_II + 16
            ' Line_II is 800 here, which is word 50, the mirror of word 3 at index 48.
            Define.GetActionName(Line_II * 1 + 0) = "GEN Under Voltage3"
            Define.GetActionName(Line_II * 1 + 1) = "GEN Over Freq1"
            Define.GetActionName(Line_II * 1 + 2) = "GEN Over Freq2"
            Define.GetActionName(Line_II * 1 + 3) = "GEN Over Freq3"
            Define.GetActionName(Line_II * 1 + 4) = "GEN Under Freq1"
            Define.GetActionName(Line_II * 1 + 5) = "GEN Under Freq2"
            Define.GetActionName(Line_II * 1 + 6) = "GEN Under Freq3"
            Define.GetActionName(Line_II * 1 + 7) = "Over Current1"
            Define.GetActionName(Line_II * 1 + 8) = "Over Current2"
            Define.GetActionName(Line_II * 1 + 9) = "Over Current3"
            Define.GetActionName(Line_II * 1 + 10) = "Over Current4"
            Define.GetActionName(Line_II * 1 + 11) = "Gen Frequency"
            Define.GetActionName(Line_II * 1 + 12) = "Fast Over Current2"
            Define.GetActionName(Line_II * 1 + 13) = "Reverse Power1"
            Define.GetActionName(Line_II * 1 + 14) = "Reverse Power2"
            Define.GetActionName(Line_II * 1 + 15) = "Over Power1"

            ''=====
            Line_II = Line_II + 16
            ' Word 51 starts at index 816. Bits 9 to 15 (825 to 831) are overwritten later by the
            ' same configured input names as word 4 bits 9 to 15.
            Define.GetActionName(Line_II * 1 + 0) = "Over Power2"
            Define.GetActionName(Line_II * 1 + 1) = "Phase Sequence Wrong"
            Define.GetActionName(Line_II * 1 + 2) = "GB Close Fail"
            Define.GetActionName(Line_II * 1 + 3) = "GB Open Fail"
            Define.GetActionName(Line_II * 1 + 4) = "Fail to Sync"
            Define.GetActionName(Line_II * 1 + 5) = "Zero Current Trip"
            Define.GetActionName(Line_II * 1 + 6) = "Unbalanced Current Trip"
            Define.GetActionName(Line_II * 1 + 7) = "MSC ID Error"
            Define.GetActionName(Line_II * 1 + 8) = "Loss of Excition"
            ' Index 825 takes name 4, and index 831, Input 7 ELE Trip, takes name 0.
            Define.GetActionName(Line_II * 1 + 9) = "Input 1 ELE Trip"
            Define.GetActionName(Line_II * 1 + 10) = "Input 2 ELE Trip"
            Define.GetActionName(Line_II * 1 + 11) = "Input 3 ELE Trip"
            Define.GetActionName(Line_II * 1 + 12) = "Input 4 ELE Trip"
            Define.GetActionName(Line_II * 1 + 13) = "Input 5 ELE Trip"
            Define.GetActionName(Line_II * 1 + 14) = "Input 6 ELE Trip"
            Define.GetActionName(Line_II * 1 + 15) = "Input 7 ELE Trip"

            ''=====
            Line_II = Line_II + 16
            ' Word 52 starts at index 832. Only bits 0 and 1 (832 and 833) are overwritten later,
            ' by names 1 and 2.
            Define.GetActionName(Line_II * 1 + 0) = "Input 8 ELE Trip"
            Define.GetActionName(Line_II * 1 + 1) = "Input 9 ELE Trip"
            Define.GetActionName(Line_II * 1 + 2) = "BUS ROCOF"
            Define.GetActionName(Line_II * 1 + 3) = "BUS Vector Shift"
            ' Indices 836 to 847 are Reserved, matching indices 84 to 95 in word 5.
            Define.GetActionName(Line_II * 1 + 4) = "Reserved"
            Define.GetActionName(Line_II * 1 + 5) = "Reserved"
            Define.GetActionName(Line_II * 1 + 6) = "Reserved"
            Define.GetActionName(Line_II * 1 + 7) = "Reserved"
            Define.GetActionName(Line_II * 1 + 8) = "Reserved"
            Define.GetActionName(Line_II * 1 + 9) = "Reserved"
            Define.GetActionName(Line_II * 1 + 10) = "Reserved"
            Define.GetActionName(Line_II * 1 + 11) = "Reserved"
            Define.GetActionName(Line_II * 1 + 12) = "Reserved"
            Define.GetActionName(Line_II * 1 + 13) = "Reserved"
            Define.GetActionName(Line_II * 1 + 14) = "Reserved"
            Define.GetActionName(Line_II * 1 + 15) = "Reserved"

            ''=====
            Line_II = Line_II + 16
            ' Word 53 at index 848 is overwritten in full by names 10 to 25, and word 54 at 864 by
            ' names 26 to 41. Both come from the one two-word loop with Line_II = 53.
            Define.GetActionName(Line_II * 1 + 0) = "EX1 Input 1 ELE Trip"
            Define.GetActionName(Line_II * 1 + 1) = "EX1 Input 2 ELE Trip"
            Define.GetActionName(Line_II * 1 + 2) = "EX1 Input 3 ELE Trip"
            Define.GetActionName(Line_II * 1 + 3) = "EX1 Input 4 ELE Trip"
            Define.GetActionName(Line_II * 1 + 4) = "EX1 Input 5 ELE Trip"
            Define.GetActionName(Line_II * 1 + 5) = "EX1 Input 6 ELE Trip"
            Define.GetActionName(Line_II * 1 + 6) = "EX1 Input 7 ELE Trip"
            Define.GetActionName(Line_II * 1 + 7) = "EX1 Input 8 ELE Trip"
            Define.GetActionName(Line_II * 1 + 8) = "EX1 Input 9 ELE Trip"
            Define.GetActionName(Line_II * 1 + 9) = "EX1 Input 10 ELE Trip"
            Define.GetActionName(Line_II * 1 + 10) = "EX1 Input 11 ELE Trip"
            Define.GetActionName(Line_II * 1 + 11) = "EX1 Input 12 ELE Trip"
            Define.GetActionName(Line_II * 1 + 12) = "EX1 Input 13 ELE Trip"
            Define.GetActionName(Line_II * 1 + 13) = "EX1 Input 14 ELE Trip"
            Define.GetActionName(Line_II * 1 + 14) = "EX1 Input 15 ELE Trip"
            Define.GetActionName(Line_II * 1 + 15) = "EX1 Input 16 ELE Trip"

            ''=====
            Line_II = Line_II + 16
            ' Word 54 begins at index 864, 752 after index 112 in word 7.
            Define.GetActionName(Line_II * 1 + 0) = "EX2 Input 1 ELE Trip"
            Define.GetActionName(Line_II * 1 + 1) = "EX2 Input 2 ELE Trip"
            Define.GetActionName(Line_II * 1 + 2) = "EX2 Input 3 ELE Trip"
            Define.GetActionName(Line_II * 1 + 3) = "EX2 Input 4 ELE Trip"
            Define.GetActionName(Line_II * 1 + 4) = "EX2 Input 5 ELE Trip"
            Define.GetActionName(Line_II * 1 + 5) = "EX2 Input 6 ELE Trip"
            Define.GetActionName(Line_II * 1 + 6) = "EX2 Input 7 ELE Trip"
            Define.GetActionName(Line_II * 1 + 7) = "EX2 Input 8 ELE Trip"
            Define.GetActionName(Line_II * 1 + 8) = "EX2 Input 9 ELE Trip"
            Define.GetActionName(Line_II * 1 + 9) = "EX2 Input 10 ELE Trip"
            Define.GetActionName(Line_II * 1 + 10) = "EX2 Input 11 ELE Trip"
            Define.GetActionName(Line_II * 1 + 11) = "EX2 Input 12 ELE Trip"
            Define.GetActionName(Line_II * 1 + 12) = "EX2 Input 13 ELE Trip"
            Define.GetActionName(Line_II * 1 + 13) = "EX2 Input 14 ELE Trip"
            Define.GetActionName(Line_II * 1 + 14) = "EX2 Input 15 ELE Trip"
            Define.GetActionName(Line_II * 1 + 15) = "EX2 Input 16 ELE Trip"

            ''=====
            Line_II = Line_II + 16
            ' Word 55 at index 880 mirrors word 8 and, like it, receives no configured name.
            Define.GetActionName(Line_II * 1 + 0) = "DIN16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 1) = "DIN16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 2) = "DOUT16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 3) = "DOUT16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 4) = "LA16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 5) = "LA16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 6) = "Loss of Phase"
            Define.GetActionName(Line_II * 1 + 7) = "Reserved"
            Define.GetActionName(Line_II * 1 + 8) = "Reserved"
            Define.GetActionName(Line_II * 1 + 9) = "Reserved"
            Define.GetActionName(Line_II * 1 + 10) = "Reserved"
            Define.GetActionName(Line_II * 1 + 11) = "Engine Fault"
            Define.GetActionName(Line_II * 1 + 12) = "MSC Module Lost"
            Define.GetActionName(Line_II * 1 + 13) = "Short Circuit"
            Define.GetActionName(Line_II * 1 + 14) = "Shutdown"
            Define.GetActionName(Line_II * 1 + 15) = "Reserved"

            ''=====
            Line_II = Line_II + 16
            ' Word 56 begins at index 896. Bits 0 to 9 become names 106 to 115, as in word 9.
            Define.GetActionName(Line_II * 1 + 0) = "PLC Function 1"
            Define.GetActionName(Line_II * 1 + 1) = "PLC Function 2"
            Define.GetActionName(Line_II * 1 + 2) = "PLC Function 3"
            Define.GetActionName(Line_II * 1 + 3) = "PLC Function 4"
            Define.GetActionName(Line_II * 1 + 4) = "PLC Function 5"
            Define.GetActionName(Line_II * 1 + 5) = "PLC Function 6"
            Define.GetActionName(Line_II * 1 + 6) = "PLC Function 7"
            Define.GetActionName(Line_II * 1 + 7) = "PLC Function 8"
            Define.GetActionName(Line_II * 1 + 8) = "PLC Function 9"
            Define.GetActionName(Line_II * 1 + 9) = "PLC Function 10"
            ' The loop writes Reserved at indices 906 to 911, and Line_II stays 896.
            For Line = 10 To 15
                Define.GetActionName(Line_II * 1 + Line) = "Reserved"
            Next

            ''=====
            Line_II = Line_II + 16
            ' Word 57 at index 912 mirrors word 10, and word 58 below mirrors word 11. The last
            ' pass writes neither.
            Define.GetActionName(Line_II * 1 + 0) = "BUS Over Voltage1"
            Define.GetActionName(Line_II * 1 + 1) = "BUS Over Voltage2"
            Define.GetActionName(Line_II * 1 + 2) = "BUS Over Voltage3"
            Define.GetActionName(Line_II * 1 + 3) = "BUS Under Voltage1"
            Define.GetActionName(Line_II * 1 + 4) = "BUS Under Voltage2"
            Define.GetActionName(Line_II * 1 + 5) = "BUS Under Voltage3"
            Define.GetActionName(Line_II * 1 + 6) = "BUS Over Freq1"
            Define.GetActionName(Line_II * 1 + 7) = "BUS Over Freq2"
            Define.GetActionName(Line_II * 1 + 8) = "BUS Over Freq3"
            Define.GetActionName(Line_II * 1 + 9) = "BUS Under Freq1"
            Define.GetActionName(Line_II * 1 + 10) = "BUS Under Freq2"
            Define.GetActionName(Line_II * 1 + 11) = "BUS Under Freq3"
            Define.GetActionName(Line_II * 1 + 12) = "GEN Over Voltage1"
            Define.GetActionName(Line_II * 1 + 13) = "GEN Over Voltage2"
            Define.GetActionName(Line_II * 1 + 14) = "GEN Under Voltage1"
            Define.GetActionName(Line_II * 1 + 15) = "GEN Under Voltage2"

            ''=====
            Line_II = Line_II + 16
            ' Line_II is 928 here, which is word 58.
            Define.GetActionName(Line_II * 1 + 0) = "GEN Under Voltage3"
            Define.GetActionName(Line_II * 1 + 1) = "GEN Over Freq1"
            Define.GetActionName(Line_II * 1 + 2) = "GEN Over Freq2"
            Define.GetActionName(Line_II * 1 + 3) = "GEN Over Freq3"
            Define.GetActionName(Line_II * 1 + 4) = "GEN Under Freq1"
            Define.GetActionName(Line_II * 1 + 5) = "GEN Under Freq2"
            Define.GetActionName(Line_II * 1 + 6) = "GEN Under Freq3"
            Define.GetActionName(Line_II * 1 + 7) = "Over Current1"
            Define.GetActionName(Line_II * 1 + 8) = "Over Current2"
            Define.GetActionName(Line_II * 1 + 9) = "Over Current3"
            Define.GetActionName(Line_II * 1 + 10) = "Over Current4"
            Define.GetActionName(Line_II * 1 + 11) = "Gen Frequency"
            Define.GetActionName(Line_II * 1 + 12) = "Fast Over Current2"
            Define.GetActionName(Line_II * 1 + 13) = "Reverse Power1"
            Define.GetActionName(Line_II * 1 + 14) = "Reverse Power2"
            Define.GetActionName(Line_II * 1 + 15) = "Over Power1"

            ''=====
            Line_II = Line_II + 16
            ' Word 59 at index 944 mirrors word 12. Bits 9 to 15 (953 to 959) become configured
            ' input names.
            Define.GetActionName(Line_II * 1 + 0) = "Over Power2"
            Define.GetActionName(Line_II * 1 + 1) = "Phase Sequence Wrong"
            Define.GetActionName(Line_II * 1 + 2) = "GB Close Fail"
            Define.GetActionName(Line_II * 1 + 3) = "GB Open Fail"
            Define.GetActionName(Line_II * 1 + 4) = "Fail to Sync"
            Define.GetActionName(Line_II * 1 + 5) = "Zero Current Trip"
            Define.GetActionName(Line_II * 1 + 6) = "Unbalanced Current Trip"
            Define.GetActionName(Line_II * 1 + 7) = "MSC ID Error"
            Define.GetActionName(Line_II * 1 + 8) = "Loss of Excition"
            Define.GetActionName(Line_II * 1 + 9) = "Input 1 Trip"
            Define.GetActionName(Line_II * 1 + 10) = "Input 2 Trip"
            Define.GetActionName(Line_II * 1 + 11) = "Input 3 Trip"
            Define.GetActionName(Line_II * 1 + 12) = "Input 4 Trip"
            Define.GetActionName(Line_II * 1 + 13) = "Input 5 Trip"
            Define.GetActionName(Line_II * 1 + 14) = "Input 6 Trip"
            Define.GetActionName(Line_II * 1 + 15) = "Input 7 Trip"

            ''=====
            Line_II = Line_II + 16
            ' Word 60 at index 960 mirrors word 13. Bits 0 and 1 become names 1 and 2, bits 4 to 6
            ' keep the NEL texts, and bits 7 to 15 (967 to 975) become names 106 to 114.
            Define.GetActionName(Line_II * 1 + 0) = "Input 8 Trip"
            Define.GetActionName(Line_II * 1 + 1) = "Input 9 Trip"
            Define.GetActionName(Line_II * 1 + 2) = "BUS ROCOF"
            Define.GetActionName(Line_II * 1 + 3) = "BUS Vector Shift"
            Define.GetActionName(Line_II * 1 + 4) = "NEL 1 Trip"
            Define.GetActionName(Line_II * 1 + 5) = "NEL 2 Trip"
            Define.GetActionName(Line_II * 1 + 6) = "NEL 3 Trip"
            Define.GetActionName(Line_II * 1 + 7) = "PLC Function 1"
            Define.GetActionName(Line_II * 1 + 8) = "PLC Function 2"
            Define.GetActionName(Line_II * 1 + 9) = "PLC Function 3"
            Define.GetActionName(Line_II * 1 + 10) = "PLC Function 4"
            Define.GetActionName(Line_II * 1 + 11) = "PLC Function 5"
            Define.GetActionName(Line_II * 1 + 12) = "PLC Function 6"
            Define.GetActionName(Line_II * 1 + 13) = "PLC Function 7"
            Define.GetActionName(Line_II * 1 + 14) = "PLC Function 8"
            Define.GetActionName(Line_II * 1 + 15) = "PLC Function 9"

            ''=====
            Line_II = Line_II + 16
            ' Words 61 and 62 (indices 976 and 992) mirror words 14 and 15 and are overwritten in
            ' full by names 10 to 41.
            Define.GetActionName(Line_II * 1 + 0) = "EX1 Input 1 Trip"
            Define.GetActionName(Line_II * 1 + 1) = "EX1 Input 2 Trip"
            Define.GetActionName(Line_II * 1 + 2) = "EX1 Input 3 Trip"
            Define.GetActionName(Line_II * 1 + 3) = "EX1 Input 4 Trip"
            Define.GetActionName(Line_II * 1 + 4) = "EX1 Input 5 Trip"
            Define.GetActionName(Line_II * 1 + 5) = "EX1 Input 6 Trip"
            Define.GetActionName(Line_II * 1 + 6) = "EX1 Input 7 Trip"
            Define.GetActionName(Line_II * 1 + 7) = "EX1 Input 8 Trip"
            Define.GetActionName(Line_II * 1 + 8) = "EX1 Input 9 Trip"
            Define.GetActionName(Line_II * 1 + 9) = "EX1 Input 10 Trip"
            Define.GetActionName(Line_II * 1 + 10) = "EX1 Input 11 Trip"
            Define.GetActionName(Line_II * 1 + 11) = "EX1 Input 12 Trip"
            Define.GetActionName(Line_II * 1 + 12) = "EX1 Input 13 Trip"
            Define.GetActionName(Line_II * 1 + 13) = "EX1 Input 14 Trip"
            Define.GetActionName(Line_II * 1 + 14) = "EX1 Input 15 Trip"
            Define.GetActionName(Line_II * 1 + 15) = "EX1 Input 16 Trip"

            ''=====
            Line_II = Line_II + 16
            ' Index 992 takes name 26, and index 1007 takes name 41.
            Define.GetActionName(Line_II * 1 + 0) = "EX2 Input 1 Trip"
            Define.GetActionName(Line_II * 1 + 1) = "EX2 Input 2 Trip"
            Define.GetActionName(Line_II * 1 + 2) = "EX2 Input 3 Trip"
            Define.GetActionName(Line_II * 1 + 3) = "EX2 Input 4 Trip"
            Define.GetActionName(Line_II * 1 + 4) = "EX2 Input 5 Trip"
            Define.GetActionName(Line_II * 1 + 5) = "EX2 Input 6 Trip"
            Define.GetActionName(Line_II * 1 + 6) = "EX2 Input 7 Trip"
            Define.GetActionName(Line_II * 1 + 7) = "EX2 Input 8 Trip"
            Define.GetActionName(Line_II * 1 + 8) = "EX2 Input 9 Trip"
            Define.GetActionName(Line_II * 1 + 9) = "EX2 Input 10 Trip"
            Define.GetActionName(Line_II * 1 + 10) = "EX2 Input 11 Trip"
            Define.GetActionName(Line_II * 1 + 11) = "EX2 Input 12 Trip"
            Define.GetActionName(Line_II * 1 + 12) = "EX2 Input 13 Trip"
            Define.GetActionName(Line_II * 1 + 13) = "EX2 Input 14 Trip"
            Define.GetActionName(Line_II * 1 + 14) = "EX2 Input 15 Trip"
            Define.GetActionName(Line_II * 1 + 15) = "EX2 Input 16 Trip"

            ''=====
            Line_II = Line_II + 16
            ' Word 63 (index 1008) ends the block filled in this branch at index 1023. Bit 7 is
            ' replaced later by name 115.
            Define.GetActionName(Line_II * 1 + 0) = "DIN16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 1) = "DIN16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 2) = "DOUT16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 3) = "DOUT16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 4) = "LA16-1 Com Fail"
            Define.GetActionName(Line_II * 1 + 5) = "LA16-2 Com Fail"
            Define.GetActionName(Line_II * 1 + 6) = "Loss of Phase"
            Define.GetActionName(Line_II * 1 + 7) = "PLC Function 10"
            ' Indices 1016 to 1018 carry the three GB and SC texts that word 16 has at 264 to 266.
            Define.GetActionName(Line_II * 1 + 8) = "GB Trip IN"
            Define.GetActionName(Line_II * 1 + 9) = "GB Manual Open"
            Define.GetActionName(Line_II * 1 + 10) = "SC Manual Open"
            Define.GetActionName(Line_II * 1 + 11) = "Engine Fault"
            Define.GetActionName(Line_II * 1 + 12) = "MSC Module Lost"
            Define.GetActionName(Line_II * 1 + 13) = "Short Circuit"
            Define.GetActionName(Line_II * 1 + 14) = "Shutdown"
            Define.GetActionName(Line_II * 1 + 15) = "Reserved"

            ''================================================================================
            ''Inter SC Alarm and block and trip
            Line_II = 406
            ' From here on Line_II is a word number, and the index is Line_II*16 + bit. Word 406
            ' starts at 406*16 = 6496. Words 406 to 423 form six groups of three (406 to 408, 409
            ' to 411, up to 421 to 423), each group given the same texts.
            Define.GetActionName(Line_II * 16 + 0) = "SC Fail to Sync"
            ' Bits 1 to 4 (indices 6497 to 6500) are the SCB close, open and manual-open texts and
            ' the SC unload text. Word 406 is written only here and stays as set, since neither
            ' later pass writes it.
            Define.GetActionName(Line_II * 16 + 1) = "SCB Close Fail"
            Define.GetActionName(Line_II * 16 + 2) = "SCB Open Fail"
            Define.GetActionName(Line_II * 16 + 3) = "SCB Manual Open"
            Define.GetActionName(Line_II * 16 + 4) = "SC Unload Failure"
            '''''''''''''''''''''''''''''''''''''''''''''
            Define.GetActionName(Line_II * 16 + 5) = "SC Capacity Lack"
            Define.GetActionName(Line_II * 16 + 6) = "SC DG Too Much->SC"
            Define.GetActionName(Line_II * 16 + 7) = "DG And SC Timeout"
            '''''''''''''''''''''''''''''''''''''''''''''
            Define.GetActionName(Line_II * 16 + 8) = "BG Unload Failure"
            Define.GetActionName(Line_II * 16 + 9) = "BG Capacity Lack"
            Define.GetActionName(Line_II * 16 + 10) = "BG DG Too Much->BG"
            '''''''''''''''''''''''''''''''''''''''''''''
            Define.GetActionName(Line_II * 16 + 11) = "DG And BG Timeout"
            ' Bits 12 to 14 (indices 6508 to 6510) are SC Abnormal and two GB1 texts, and bit 15
            ' is Reserved.
            Define.GetActionName(Line_II * 16 + 12) = "SC Abnormal"
            Define.GetActionName(Line_II * 16 + 13) = "GB1 Fail To Close"
            Define.GetActionName(Line_II * 16 + 14) = "GB1 Fail To Open"
            Define.GetActionName(Line_II * 16 + 15) = "Reserved"

            ' Second word of the first group. The group layout (control, protection, consumers)
            ' repeats every three words, so a change here belongs in all six groups.
            Line_II = 407
            ' Word 407 starts at index 6512. Its protection series differs from the bus series of
            ' word 2: two over-voltage stages and three under-voltage stages, then frequency,
            ' current and ROCOF texts.
            Define.GetActionName(Line_II * 16 + 0) = "SC Over Voltage1 "
            Define.GetActionName(Line_II * 16 + 1) = "SC Over Voltage2"
            Define.GetActionName(Line_II * 16 + 2) = "SC Under Voltage1"
            Define.GetActionName(Line_II * 16 + 3) = "SC Under Voltage2"
            Define.GetActionName(Line_II * 16 + 4) = "SC Under Voltage3"
            Define.GetActionName(Line_II * 16 + 5) = "SC Over Freq1"
            Define.GetActionName(Line_II * 16 + 6) = "SC Over Freq2"
            Define.GetActionName(Line_II * 16 + 7) = "SC Over Freq3"
            Define.GetActionName(Line_II * 16 + 8) = "SC Under Freq1"
            Define.GetActionName(Line_II * 16 + 9) = "SC Under Freq2"
            Define.GetActionName(Line_II * 16 + 10) = "SC Under Freq3"
            Define.GetActionName(Line_II * 16 + 11) = "Over Current1"
            Define.GetActionName(Line_II * 16 + 12) = "Over Current2"
            Define.GetActionName(Line_II * 16 + 13) = "Over Current3"
            Define.GetActionName(Line_II * 16 + 14) = "Over Current4"
            ' SC ROCOF at bit 15 (index 6527) ends the word, and Fast Over Current2 opens word
            ' 408.
            Define.GetActionName(Line_II * 16 + 15) = "SC ROCOF"

            ' Line_II is set to the word number directly instead of incremented. Each word of this
            ' part therefore names its own number, and moving a block does not shift the others.
            ' This differs from the running offset used for words 1 to 35.
            Line_II = 408
            ' Third word of the group. Bits 0 to 7 keep these texts, and bits 8 to 15 are the four
            ' feedback and request pairs.
            Define.GetActionName(Line_II * 16 + 0) = "Fast Over Current2"
            ' Bits 1 to 7 (indices 6529 to 6535) are Reserved. They keep these texts in all six
            ' groups, because the feedback pass writes only bits 8 to 15.
            Define.GetActionName(Line_II * 16 + 1) = "Reserved"
            Define.GetActionName(Line_II * 16 + 2) = "Reserved"
            Define.GetActionName(Line_II * 16 + 3) = "Reserved"
            Define.GetActionName(Line_II * 16 + 4) = "Reserved"
            Define.GetActionName(Line_II * 16 + 5) = "Reserved"
            Define.GetActionName(Line_II * 16 + 6) = "Reserved"
            Define.GetActionName(Line_II * 16 + 7) = "Reserved"
            ' Whatever this IIf stores is replaced by the second pass below, which writes the same
            ' index from Config_string_define_dis whenever InitValue(1) is not 0. IIf is a
            ' function, so both the fallback and the concatenation are evaluated every time. Under
            ' VB string comparison, an entry that is Nothing also compares equal to "" and gets
            ' the "HC n" fallback. Bits 8+2k and 9+2k hold the feedback and request texts for name
            ' 126+k. Here word 408 bit 8 is index 6536.
            Define.GetActionName(Line_II * 16 + 8) = IIf(Config_string_define_US(126) = "", "HC 1 Feedback Fail", Config_string_define_US(126) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 9) = IIf(Config_string_define_US(126) = "", "HC 1 Request Fail", Config_string_define_US(126) & " Request Fail")
            ' The HC number in each fallback is always the name index minus 125. Name 127 gives HC
            ' 2 here, and name 130 gives HC 5 in word 530.
            Define.GetActionName(Line_II * 16 + 10) = IIf(Config_string_define_US(127) = "", "HC 2 Feedback Fail", Config_string_define_US(127) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 11) = IIf(Config_string_define_US(127) = "", "HC 2 Request Fail", Config_string_define_US(127) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 12) = IIf(Config_string_define_US(128) = "", "HC 3 Feedback Fail", Config_string_define_US(128) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 13) = IIf(Config_string_define_US(128) = "", "HC 3 Request Fail", Config_string_define_US(128) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 14) = IIf(Config_string_define_US(129) = "", "HC 4 Feedback Fail", Config_string_define_US(129) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 15) = IIf(Config_string_define_US(129) = "", "HC 4 Request Fail", Config_string_define_US(129) & " Request Fail")

            ''================================================================================
            Line_II = 409
            ' Word 409 (index 6544) starts the second group. Its texts equal those of word 406, 48
            ' indices earlier.
            Define.GetActionName(Line_II * 16 + 0) = "SC Fail to Sync"
            Define.GetActionName(Line_II * 16 + 1) = "SCB Close Fail"
            Define.GetActionName(Line_II * 16 + 2) = "SCB Open Fail"
            Define.GetActionName(Line_II * 16 + 3) = "SCB Manual Open"
            Define.GetActionName(Line_II * 16 + 4) = "SC Unload Failure"
            Define.GetActionName(Line_II * 16 + 5) = "SC Capacity Lack"
            Define.GetActionName(Line_II * 16 + 6) = "SC DG Too Much->SC"
            Define.GetActionName(Line_II * 16 + 7) = "DG And SC Timeout"
            Define.GetActionName(Line_II * 16 + 8) = "BG Unload Failure"
            Define.GetActionName(Line_II * 16 + 9) = "BG Capacity Lack"
            Define.GetActionName(Line_II * 16 + 10) = "BG DG Too Much->BG"
            Define.GetActionName(Line_II * 16 + 11) = "DG And BG Timeout"
            Define.GetActionName(Line_II * 16 + 12) = "SC Abnormal"
            Define.GetActionName(Line_II * 16 + 13) = "GB1 Fail To Close"
            Define.GetActionName(Line_II * 16 + 14) = "GB1 Fail To Open"
            Define.GetActionName(Line_II * 16 + 15) = "Reserved"

            ' Word 410 starts at index 6560, the second word of the second group.
            Line_II = 410
            Define.GetActionName(Line_II * 16 + 0) = "SC Over Voltage1 "
            Define.GetActionName(Line_II * 16 + 1) = "SC Over Voltage2"
            Define.GetActionName(Line_II * 16 + 2) = "SC Under Voltage1"
            Define.GetActionName(Line_II * 16 + 3) = "SC Under Voltage2"
            Define.GetActionName(Line_II * 16 + 4) = "SC Under Voltage3"
            Define.GetActionName(Line_II * 16 + 5) = "SC Over Freq1"
            Define.GetActionName(Line_II * 16 + 6) = "SC Over Freq2"
            Define.GetActionName(Line_II * 16 + 7) = "SC Over Freq3"
            Define.GetActionName(Line_II * 16 + 8) = "SC Under Freq1"
            Define.GetActionName(Line_II * 16 + 9) = "SC Under Freq2"
            Define.GetActionName(Line_II * 16 + 10) = "SC Under Freq3"
            Define.GetActionName(Line_II * 16 + 11) = "Over Current1"
            Define.GetActionName(Line_II * 16 + 12) = "Over Current2"
            Define.GetActionName(Line_II * 16 + 13) = "Over Current3"
            Define.GetActionName(Line_II * 16 + 14) = "Over Current4"
            Define.GetActionName(Line_II * 16 + 15) = "SC ROCOF"

            ' Word 411 starts at index 6576. Its bits 8 to 15 (6584 to 6591) are rewritten by the
            ' feedback pass.
            Line_II = 411
            Define.GetActionName(Line_II * 16 + 0) = "Fast Over Current2"
            Define.GetActionName(Line_II * 16 + 1) = "Reserved"
            Define.GetActionName(Line_II * 16 + 2) = "Reserved"
            Define.GetActionName(Line_II * 16 + 3) = "Reserved"
            Define.GetActionName(Line_II * 16 + 4) = "Reserved"
            Define.GetActionName(Line_II * 16 + 5) = "Reserved"
            Define.GetActionName(Line_II * 16 + 6) = "Reserved"
            Define.GetActionName(Line_II * 16 + 7) = "Reserved"
            ' Index 6584 reads name 126, as word 408 bit 8 does. The names do not depend on the
            ' group, so all six groups get the same four consumer names.
            Define.GetActionName(Line_II * 16 + 8) = IIf(Config_string_define_US(126) = "", "HC 1 Feedback Fail", Config_string_define_US(126) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 9) = IIf(Config_string_define_US(126) = "", "HC 1 Request Fail", Config_string_define_US(126) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 10) = IIf(Config_string_define_US(127) = "", "HC 2 Feedback Fail", Config_string_define_US(127) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 11) = IIf(Config_string_define_US(127) = "", "HC 2 Request Fail", Config_string_define_US(127) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 12) = IIf(Config_string_define_US(128) = "", "HC 3 Feedback Fail", Config_string_define_US(128) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 13) = IIf(Config_string_define_US(128) = "", "HC 3 Request Fail", Config_string_define_US(128) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 14) = IIf(Config_string_define_US(129) = "", "HC 4 Feedback Fail", Config_string_define_US(129) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 15) = IIf(Config_string_define_US(129) = "", "HC 4 Request Fail", Config_string_define_US(129) & " Request Fail")

            ''================================================================================
            Line_II = 412
            ' Word 412 (index 6592) starts the third group.
            Define.GetActionName(Line_II * 16 + 0) = "SC Fail to Sync"
            Define.GetActionName(Line_II * 16 + 1) = "SCB Close Fail"
            Define.GetActionName(Line_II * 16 + 2) = "SCB Open Fail"
            Define.GetActionName(Line_II * 16 + 3) = "SCB Manual Open"
            Define.GetActionName(Line_II * 16 + 4) = "SC Unload Failure"
            Define.GetActionName(Line_II * 16 + 5) = "SC Capacity Lack"
            Define.GetActionName(Line_II * 16 + 6) = "SC DG Too Much->SC"
            Define.GetActionName(Line_II * 16 + 7) = "DG And SC Timeout"
            Define.GetActionName(Line_II * 16 + 8) = "BG Unload Failure"
            Define.GetActionName(Line_II * 16 + 9) = "BG Capacity Lack"
            Define.GetActionName(Line_II * 16 + 10) = "BG DG Too Much->BG"
            Define.GetActionName(Line_II * 16 + 11) = "DG And BG Timeout"
            Define.GetActionName(Line_II * 16 + 12) = "SC Abnormal"
            Define.GetActionName(Line_II * 16 + 13) = "GB1 Fail To Close"
            Define.GetActionName(Line_II * 16 + 14) = "GB1 Fail To Open"
            Define.GetActionName(Line_II * 16 + 15) = "Reserved"

            ' Word 413 starts at index 6608.
            Line_II = 413
            Define.GetActionName(Line_II * 16 + 0) = "SC Over Voltage1 "
            Define.GetActionName(Line_II * 16 + 1) = "SC Over Voltage2"
            Define.GetActionName(Line_II * 16 + 2) = "SC Under Voltage1"
            Define.GetActionName(Line_II * 16 + 3) = "SC Under Voltage2"
            Define.GetActionName(Line_II * 16 + 4) = "SC Under Voltage3"
            Define.GetActionName(Line_II * 16 + 5) = "SC Over Freq1"
            Define.GetActionName(Line_II * 16 + 6) = "SC Over Freq2"
            Define.GetActionName(Line_II * 16 + 7) = "SC Over Freq3"
            Define.GetActionName(Line_II * 16 + 8) = "SC Under Freq1"
            Define.GetActionName(Line_II * 16 + 9) = "SC Under Freq2"
            Define.GetActionName(Line_II * 16 + 10) = "SC Under Freq3"
            Define.GetActionName(Line_II * 16 + 11) = "Over Current1"
            Define.GetActionName(Line_II * 16 + 12) = "Over Current2"
            Define.GetActionName(Line_II * 16 + 13) = "Over Current3"
            Define.GetActionName(Line_II * 16 + 14) = "Over Current4"
            Define.GetActionName(Line_II * 16 + 15) = "SC ROCOF"

            ' Word 414 starts at index 6624, and its bits 8 to 15 are indices 6632 to 6639.
            Line_II = 414
            Define.GetActionName(Line_II * 16 + 0) = "Fast Over Current2"
            Define.GetActionName(Line_II * 16 + 1) = "Reserved"
            Define.GetActionName(Line_II * 16 + 2) = "Reserved"
            Define.GetActionName(Line_II * 16 + 3) = "Reserved"
            Define.GetActionName(Line_II * 16 + 4) = "Reserved"
            Define.GetActionName(Line_II * 16 + 5) = "Reserved"
            Define.GetActionName(Line_II * 16 + 6) = "Reserved"
            Define.GetActionName(Line_II * 16 + 7) = "Reserved"
            Define.GetActionName(Line_II * 16 + 8) = IIf(Config_string_define_US(126) = "", "HC 1 Feedback Fail", Config_string_define_US(126) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 9) = IIf(Config_string_define_US(126) = "", "HC 1 Request Fail", Config_string_define_US(126) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 10) = IIf(Config_string_define_US(127) = "", "HC 2 Feedback Fail", Config_string_define_US(127) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 11) = IIf(Config_string_define_US(127) = "", "HC 2 Request Fail", Config_string_define_US(127) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 12) = IIf(Config_string_define_US(128) = "", "HC 3 Feedback Fail", Config_string_define_US(128) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 13) = IIf(Config_string_define_US(128) = "", "HC 3 Request Fail", Config_string_define_US(128) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 14) = IIf(Config_string_define_US(129) = "", "HC 4 Feedback Fail", Config_string_define_US(129) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 15) = IIf(Config_string_define_US(129) = "", "HC 4 Request Fail", Config_string_define_US(129) & " Request Fail")

            ''================================================================================
            Line_II = 415
            ' Word 415 (index 6640) starts the fourth group.
            Define.GetActionName(Line_II * 16 + 0) = "SC Fail to Sync"
            Define.GetActionName(Line_II * 16 + 1) = "SCB Close Fail"
            Define.GetActionName(Line_II * 16 + 2) = "SCB Open Fail"
            Define.GetActionName(Line_II * 16 + 3) = "SCB Manual Open"
            Define.GetActionName(Line_II * 16 + 4) = "SC Unload Failure"
            Define.GetActionName(Line_II * 16 + 5) = "SC Capacity Lack"
            Define.GetActionName(Line_II * 16 + 6) = "SC DG Too Much->SC"
            Define.GetActionName(Line_II * 16 + 7) = "DG And SC Timeout"
            Define.GetActionName(Line_II * 16 + 8) = "BG Unload Failure"
            Define.GetActionName(Line_II * 16 + 9) = "BG Capacity Lack"
            Define.GetActionName(Line_II * 16 + 10) = "BG DG Too Much->BG"
            Define.GetActionName(Line_II * 16 + 11) = "DG And BG Timeout"
            Define.GetActionName(Line_II * 16 + 12) = "SC Abnormal"
            Define.GetActionName(Line_II * 16 + 13) = "GB1 Fail To Close"
            Define.GetActionName(Line_II * 16 + 14) = "GB1 Fail To Open"
            Define.GetActionName(Line_II * 16 + 15) = "Reserved"

            ' Word 416 starts at index 6656.
            Line_II = 416
            Define.GetActionName(Line_II * 16 + 0) = "SC Over Voltage1 "
            Define.GetActionName(Line_II * 16 + 1) = "SC Over Voltage2"
            Define.GetActionName(Line_II * 16 + 2) = "SC Under Voltage1"
            Define.GetActionName(Line_II * 16 + 3) = "SC Under Voltage2"
            Define.GetActionName(Line_II * 16 + 4) = "SC Under Voltage3"
            Define.GetActionName(Line_II * 16 + 5) = "SC Over Freq1"
            Define.GetActionName(Line_II * 16 + 6) = "SC Over Freq2"
            Define.GetActionName(Line_II * 16 + 7) = "SC Over Freq3"
            Define.GetActionName(Line_II * 16 + 8) = "SC Under Freq1"
            Define.GetActionName(Line_II * 16 + 9) = "SC Under Freq2"
            Define.GetActionName(Line_II * 16 + 10) = "SC Under Freq3"
            Define.GetActionName(Line_II * 16 + 11) = "Over Current1"
            Define.GetActionName(Line_II * 16 + 12) = "Over Current2"
            Define.GetActionName(Line_II * 16 + 13) = "Over Current3"
            Define.GetActionName(Line_II * 16 + 14) = "Over Current4"
            Define.GetActionName(Line_II * 16 + 15) = "SC ROCOF"

            ' Word 417 starts at index 6672, and its bits 8 to 15 are indices 6680 to 6687.
            Line_II = 417
            Define.GetActionName(Line_II * 16 + 0) = "Fast Over Current2"
            Define.GetActionName(Line_II * 16 + 1) = "Reserved"
            Define.GetActionName(Line_II * 16 + 2) = "Reserved"
            Define.GetActionName(Line_II * 16 + 3) = "Reserved"
            Define.GetActionName(Line_II * 16 + 4) = "Reserved"
            Define.GetActionName(Line_II * 16 + 5) = "Reserved"
            Define.GetActionName(Line_II * 16 + 6) = "Reserved"
            Define.GetActionName(Line_II * 16 + 7) = "Reserved"
            Define.GetActionName(Line_II * 16 + 8) = IIf(Config_string_define_US(126) = "", "HC 1 Feedback Fail", Config_string_define_US(126) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 9) = IIf(Config_string_define_US(126) = "", "HC 1 Request Fail", Config_string_define_US(126) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 10) = IIf(Config_string_define_US(127) = "", "HC 2 Feedback Fail", Config_string_define_US(127) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 11) = IIf(Config_string_define_US(127) = "", "HC 2 Request Fail", Config_string_define_US(127) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 12) = IIf(Config_string_define_US(128) = "", "HC 3 Feedback Fail", Config_string_define_US(128) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 13) = IIf(Config_string_define_US(128) = "", "HC 3 Request Fail", Config_string_define_US(128) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 14) = IIf(Config_string_define_US(129) = "", "HC 4 Feedback Fail", Config_string_define_US(129) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 15) = IIf(Config_string_define_US(129) = "", "HC 4 Request Fail", Config_string_define_US(129) & " Request Fail")

            ''================================================================================
            Line_II = 418
            ' Word 418 (index 6688) starts the fifth group.
            Define.GetActionName(Line_II * 16 + 0) = "SC Fail to Sync"
            Define.GetActionName(Line_II * 16 + 1) = "SCB Close Fail"
            Define.GetActionName(Line_II * 16 + 2) = "SCB Open Fail"
            Define.GetActionName(Line_II * 16 + 3) = "SCB Manual Open"
            Define.GetActionName(Line_II * 16 + 4) = "SC Unload Failure"
            Define.GetActionName(Line_II * 16 + 5) = "SC Capacity Lack"
            Define.GetActionName(Line_II * 16 + 6) = "SC DG Too Much->SC"
            Define.GetActionName(Line_II * 16 + 7) = "DG And SC Timeout"
            Define.GetActionName(Line_II * 16 + 8) = "BG Unload Failure"
            Define.GetActionName(Line_II * 16 + 9) = "BG Capacity Lack"
            Define.GetActionName(Line_II * 16 + 10) = "BG DG Too Much->BG"
            Define.GetActionName(Line_II * 16 + 11) = "DG And BG Timeout"
            Define.GetActionName(Line_II * 16 + 12) = "SC Abnormal"
            Define.GetActionName(Line_II * 16 + 13) = "GB1 Fail To Close"
            Define.GetActionName(Line_II * 16 + 14) = "GB1 Fail To Open"
            Define.GetActionName(Line_II * 16 + 15) = "Reserved"

            ' Word 419 starts at index 6704.
            Line_II = 419
            Define.GetActionName(Line_II * 16 + 0) = "SC Over Voltage1 "
            Define.GetActionName(Line_II * 16 + 1) = "SC Over Voltage2"
            Define.GetActionName(Line_II * 16 + 2) = "SC Under Voltage1"
            Define.GetActionName(Line_II * 16 + 3) = "SC Under Voltage2"
            Define.GetActionName(Line_II * 16 + 4) = "SC Under Voltage3"
            Define.GetActionName(Line_II * 16 + 5) = "SC Over Freq1"
            Define.GetActionName(Line_II * 16 + 6) = "SC Over Freq2"
            Define.GetActionName(Line_II * 16 + 7) = "SC Over Freq3"
            Define.GetActionName(Line_II * 16 + 8) = "SC Under Freq1"
            Define.GetActionName(Line_II * 16 + 9) = "SC Under Freq2"
            Define.GetActionName(Line_II * 16 + 10) = "SC Under Freq3"
            Define.GetActionName(Line_II * 16 + 11) = "Over Current1"
            Define.GetActionName(Line_II * 16 + 12) = "Over Current2"
            Define.GetActionName(Line_II * 16 + 13) = "Over Current3"
            Define.GetActionName(Line_II * 16 + 14) = "Over Current4"
            Define.GetActionName(Line_II * 16 + 15) = "SC ROCOF"

            ' Word 420 starts at index 6720, and its bits 8 to 15 are indices 6728 to 6735.
            Line_II = 420
            Define.GetActionName(Line_II * 16 + 0) = "Fast Over Current2"
            Define.GetActionName(Line_II * 16 + 1) = "Reserved"
            Define.GetActionName(Line_II * 16 + 2) = "Reserved"
            Define.GetActionName(Line_II * 16 + 3) = "Reserved"
            Define.GetActionName(Line_II * 16 + 4) = "Reserved"
            Define.GetActionName(Line_II * 16 + 5) = "Reserved"
            Define.GetActionName(Line_II * 16 + 6) = "Reserved"
            Define.GetActionName(Line_II * 16 + 7) = "Reserved"
            Define.GetActionName(Line_II * 16 + 8) = IIf(Config_string_define_US(126) = "", "HC 1 Feedback Fail", Config_string_define_US(126) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 9) = IIf(Config_string_define_US(126) = "", "HC 1 Request Fail", Config_string_define_US(126) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 10) = IIf(Config_string_define_US(127) = "", "HC 2 Feedback Fail", Config_string_define_US(127) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 11) = IIf(Config_string_define_US(127) = "", "HC 2 Request Fail", Config_string_define_US(127) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 12) = IIf(Config_string_define_US(128) = "", "HC 3 Feedback Fail", Config_string_define_US(128) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 13) = IIf(Config_string_define_US(128) = "", "HC 3 Request Fail", Config_string_define_US(128) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 14) = IIf(Config_string_define_US(129) = "", "HC 4 Feedback Fail", Config_string_define_US(129) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 15) = IIf(Config_string_define_US(129) = "", "HC 4 Request Fail", Config_string_define_US(129) & " Request Fail")

            ''================================================================================
            Line_II = 421
            ' Word 421 (index 6736) starts the sixth and last group.
            Define.GetActionName(Line_II * 16 + 0) = "SC Fail to Sync"
            Define.GetActionName(Line_II * 16 + 1) = "SCB Close Fail"
            Define.GetActionName(Line_II * 16 + 2) = "SCB Open Fail"
            Define.GetActionName(Line_II * 16 + 3) = "SCB Manual Open"
            Define.GetActionName(Line_II * 16 + 4) = "SC Unload Failure"
            Define.GetActionName(Line_II * 16 + 5) = "SC Capacity Lack"
            Define.GetActionName(Line_II * 16 + 6) = "SC DG Too Much->SC"
            Define.GetActionName(Line_II * 16 + 7) = "DG And SC Timeout"
            Define.GetActionName(Line_II * 16 + 8) = "BG Unload Failure"
            Define.GetActionName(Line_II * 16 + 9) = "BG Capacity Lack"
            Define.GetActionName(Line_II * 16 + 10) = "BG DG Too Much->BG"
            Define.GetActionName(Line_II * 16 + 11) = "DG And BG Timeout"
            Define.GetActionName(Line_II * 16 + 12) = "SC Abnormal"
            Define.GetActionName(Line_II * 16 + 13) = "GB1 Fail To Close"
            Define.GetActionName(Line_II * 16 + 14) = "GB1 Fail To Open"
            Define.GetActionName(Line_II * 16 + 15) = "Reserved"

            ' Word 422 starts at index 6752.
            Line_II = 422
            Define.GetActionName(Line_II * 16 + 0) = "SC Over Voltage1 "
            Define.GetActionName(Line_II * 16 + 1) = "SC Over Voltage2"
            Define.GetActionName(Line_II * 16 + 2) = "SC Under Voltage1"
            Define.GetActionName(Line_II * 16 + 3) = "SC Under Voltage2"
            Define.GetActionName(Line_II * 16 + 4) = "SC Under Voltage3"
            Define.GetActionName(Line_II * 16 + 5) = "SC Over Freq1"
            Define.GetActionName(Line_II * 16 + 6) = "SC Over Freq2"
            Define.GetActionName(Line_II * 16 + 7) = "SC Over Freq3"
            Define.GetActionName(Line_II * 16 + 8) = "SC Under Freq1"
            Define.GetActionName(Line_II * 16 + 9) = "SC Under Freq2"
            Define.GetActionName(Line_II * 16 + 10) = "SC Under Freq3"
            Define.GetActionName(Line_II * 16 + 11) = "Over Current1"
            Define.GetActionName(Line_II * 16 + 12) = "Over Current2"
            Define.GetActionName(Line_II * 16 + 13) = "Over Current3"
            Define.GetActionName(Line_II * 16 + 14) = "Over Current4"
            Define.GetActionName(Line_II * 16 + 15) = "SC ROCOF"

            ' Word 423 starts at index 6768. Its bit 15, at index 6783, is the last index of the
            ' SC words.
            Line_II = 423
            Define.GetActionName(Line_II * 16 + 0) = "Fast Over Current2"
            Define.GetActionName(Line_II * 16 + 1) = "Reserved"
            Define.GetActionName(Line_II * 16 + 2) = "Reserved"
            Define.GetActionName(Line_II * 16 + 3) = "Reserved"
            Define.GetActionName(Line_II * 16 + 4) = "Reserved"
            Define.GetActionName(Line_II * 16 + 5) = "Reserved"
            Define.GetActionName(Line_II * 16 + 6) = "Reserved"
            Define.GetActionName(Line_II * 16 + 7) = "Reserved"
            Define.GetActionName(Line_II * 16 + 8) = IIf(Config_string_define_US(126) = "", "HC 1 Feedback Fail", Config_string_define_US(126) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 9) = IIf(Config_string_define_US(126) = "", "HC 1 Request Fail", Config_string_define_US(126) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 10) = IIf(Config_string_define_US(127) = "", "HC 2 Feedback Fail", Config_string_define_US(127) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 11) = IIf(Config_string_define_US(127) = "", "HC 2 Request Fail", Config_string_define_US(127) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 12) = IIf(Config_string_define_US(128) = "", "HC 3 Feedback Fail", Config_string_define_US(128) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 13) = IIf(Config_string_define_US(128) = "", "HC 3 Request Fail", Config_string_define_US(128) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 14) = IIf(Config_string_define_US(129) = "", "HC 4 Feedback Fail", Config_string_define_US(129) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 15) = IIf(Config_string_define_US(129) = "", "HC 4 Request Fail", Config_string_define_US(129) & " Request Fail")

            ''====1140
            ''================================================================================
            Line_II = 530
            ' Word 530 (base 8480): name 130+k goes to bits 2k and 2k+1, numbered HC 5+k, so bit
            ' 14 is HC 12 from name 137. These values are rewritten by the second pass below.
            Define.GetActionName(Line_II * 16 + 0) = IIf(Config_string_define_US(130) = "", "HC 5 Feedback Fail", Config_string_define_US(130) & " Feedback Fail")
            ' Bit 1 (index 8481) reads the same name 130 as bit 0. The two texts of a pair differ
            ' only in their suffix.
            Define.GetActionName(Line_II * 16 + 1) = IIf(Config_string_define_US(130) = "", "HC 5 Request Fail", Config_string_define_US(130) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 2) = IIf(Config_string_define_US(131) = "", "HC 6 Feedback Fail", Config_string_define_US(131) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 3) = IIf(Config_string_define_US(131) = "", "HC 6 Request Fail", Config_string_define_US(131) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 4) = IIf(Config_string_define_US(132) = "", "HC 7 Feedback Fail", Config_string_define_US(132) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 5) = IIf(Config_string_define_US(132) = "", "HC 7 Request Fail", Config_string_define_US(132) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 6) = IIf(Config_string_define_US(133) = "", "HC 8 Feedback Fail", Config_string_define_US(133) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 7) = IIf(Config_string_define_US(133) = "", "HC 8 Request Fail", Config_string_define_US(133) & " Request Fail")
            ' Index 8488 (bit 8) is HC 9, taken from name 134.
            Define.GetActionName(Line_II * 16 + 8) = IIf(Config_string_define_US(134) = "", "HC 9 Feedback Fail", Config_string_define_US(134) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 9) = IIf(Config_string_define_US(134) = "", "HC 9 Request Fail", Config_string_define_US(134) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 10) = IIf(Config_string_define_US(135) = "", "HC 10 Feedback Fail", Config_string_define_US(135) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 11) = IIf(Config_string_define_US(135) = "", "HC 10 Request Fail", Config_string_define_US(135) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 12) = IIf(Config_string_define_US(136) = "", "HC 11 Feedback Fail", Config_string_define_US(136) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 13) = IIf(Config_string_define_US(136) = "", "HC 11 Request Fail", Config_string_define_US(136) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 14) = IIf(Config_string_define_US(137) = "", "HC 12 Feedback Fail", Config_string_define_US(137) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 15) = IIf(Config_string_define_US(137) = "", "HC 12 Request Fail", Config_string_define_US(137) & " Request Fail")

            ' Word 531 bit 0 (8496) directly follows word 530 bit 15 (8495), so the two words form
            ' one run of 32 indices.
            Line_II = 531
            ' Word 531 (base 8496) continues from HC 13 with name 138 and ends at HC 20 with name
            ' 145 in bits 14 and 15. The second pass below rewrites all of it as well.
            Define.GetActionName(Line_II * 16 + 0) = IIf(Config_string_define_US(138) = "", "HC 13 Feedback Fail", Config_string_define_US(138) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 1) = IIf(Config_string_define_US(138) = "", "HC 13 Request Fail", Config_string_define_US(138) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 2) = IIf(Config_string_define_US(139) = "", "HC 14 Feedback Fail", Config_string_define_US(139) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 3) = IIf(Config_string_define_US(139) = "", "HC 14 Request Fail", Config_string_define_US(139) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 4) = IIf(Config_string_define_US(140) = "", "HC 15 Feedback Fail", Config_string_define_US(140) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 5) = IIf(Config_string_define_US(140) = "", "HC 15 Request Fail", Config_string_define_US(140) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 6) = IIf(Config_string_define_US(141) = "", "HC 16 Feedback Fail", Config_string_define_US(141) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 7) = IIf(Config_string_define_US(141) = "", "HC 16 Request Fail", Config_string_define_US(141) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 8) = IIf(Config_string_define_US(142) = "", "HC 17 Feedback Fail", Config_string_define_US(142) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 9) = IIf(Config_string_define_US(142) = "", "HC 17 Request Fail", Config_string_define_US(142) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 10) = IIf(Config_string_define_US(143) = "", "HC 18 Feedback Fail", Config_string_define_US(143) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 11) = IIf(Config_string_define_US(143) = "", "HC 18 Request Fail", Config_string_define_US(143) & " Request Fail")
            Define.GetActionName(Line_II * 16 + 12) = IIf(Config_string_define_US(144) = "", "HC 19 Feedback Fail", Config_string_define_US(144) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 13) = IIf(Config_string_define_US(144) = "", "HC 19 Request Fail", Config_string_define_US(144) & " Request Fail")
            ' Name 145 here, at indices 8510 and 8511, is the highest Config_string_define_US
            ' index this Sub reads.
            Define.GetActionName(Line_II * 16 + 14) = IIf(Config_string_define_US(145) = "", "HC 20 Feedback Fail", Config_string_define_US(145) & " Feedback Fail")
            Define.GetActionName(Line_II * 16 + 15) = IIf(Config_string_define_US(145) = "", "HC 20 Request Fail", Config_string_define_US(145) & " Request Fail")
            ''2014_4_16
            ''================================================================================
            Line_II = 535
            ' Word 535 is the last word of the table: 535*16 = 8560, and its bit 15 is index 8575,
            ' the upper bound of the array.
            Define.GetActionName(Line_II * 16 + 0) = "Main MSC Com Fail"
            ' Bits 0 and 1 (8560 and 8561) are the only named bits of word 535, and no later pass
            ' writes this word.
            Define.GetActionName(Line_II * 16 + 1) = "Redundant MSC Com Fail"
            Define.GetActionName(Line_II * 16 + 2) = "Reserved"
            Define.GetActionName(Line_II * 16 + 3) = "Reserved"
            Define.GetActionName(Line_II * 16 + 4) = "Reserved"
            Define.GetActionName(Line_II * 16 + 5) = "Reserved"
            Define.GetActionName(Line_II * 16 + 6) = "Reserved"
            Define.GetActionName(Line_II * 16 + 7) = "Reserved"
            Define.GetActionName(Line_II * 16 + 8) = "Reserved"
            Define.GetActionName(Line_II * 16 + 9) = "Reserved"
            Define.GetActionName(Line_II * 16 + 10) = "Reserved"
            Define.GetActionName(Line_II * 16 + 11) = "Reserved"
            Define.GetActionName(Line_II * 16 + 12) = "Reserved"
            Define.GetActionName(Line_II * 16 + 13) = "Reserved"
            Define.GetActionName(Line_II * 16 + 14) = "Reserved"
            Define.GetActionName(Line_II * 16 + 15) = "Reserved"

        End If


        ''================================================================================
        ''==== Common Feedback Fail
        ''==== Safe Mode
        If InitValue(1) = 0 Then
            ' Second pass, run after the language branch so its texts replace what that branch
            ' stored. It rewrites all 16 bits of words 530 and 531 and bits 8 to 15 of words 408,
            ' 411, 414, 417, 420 and 423. The names come from Config_string_define_dis, and only
            ' the suffix depends on the language. In VB, & treats Nothing as "", so an empty or
            ' Nothing name leaves just the suffix.
            Line_II = 530
            ' Eight iterations write two entries each, so all sixteen bits of word 530 are covered
            ' with no gap.
            For Line = 0 To 7
                ' Bit 2*Line gets the feedback text and bit 2*Line+1 the request text for name
                ' 130+Line. For example, Line = 3 writes indices 8480+6 = 8486 and 8487 from
                ' Config_string_define_dis(133). Line = 7 ends at 8495, the last bit of word 530.
                Define.GetActionName(Line_II * 16 + 0 + 2 * Line) = Config_string_define_dis(130 + Line) & "反馈失败"
                ' For Line = 0 this is index 8481, so each request text sits in the bit right
                ' after its feedback text.
                Define.GetActionName(Line_II * 16 + 1 + 2 * Line) = Config_string_define_dis(130 + Line) & "请求失败"
            Next
            ' Line_II moves to 531 by assignment. The loop below restarts Line at 0 but reads
            ' names starting at 138.
            Line_II = 531
            For Line = 0 To 7
                ' Word 531 (base 8496) continues the numbering: names 138 to 145 fill bits 0 to 15
                ' in pairs. With the loop above, this covers names 130 to 145 across the two
                ' words.
                Define.GetActionName(Line_II * 16 + 0 + 2 * Line) = Config_string_define_dis(138 + Line) & "反馈失败"
                ' Line = 7 writes indices 8510 and 8511 from name 145, the highest
                ' Config_string_define_dis index this Sub reads.
                Define.GetActionName(Line_II * 16 + 1 + 2 * Line) = Config_string_define_dis(138 + Line) & "请求失败"
            Next

            ' The six loops from here differ only in the word number, which steps by 3 from 408 to
            ' 423, the third word of each group.
            Line_II = 408
            For Line = 0 To 3
                ' Only bits 8 to 15 of the group's third word are touched; bits 0 to 7 keep their
                ' earlier text. 408*16 = 6528, so Line = 3 writes 6528+8+6 = 6542 and 6543 from
                ' Config_string_define_dis(129). The same four names 126 to 129 are repeated in
                ' every group below.
                Define.GetActionName(Line_II * 16 + 8 + 2 * Line) = Config_string_define_dis(126 + Line) & "反馈失败"
                Define.GetActionName(Line_II * 16 + 9 + 2 * Line) = Config_string_define_dis(126 + Line) & "请求失败"
            Next
            ' Word 411 bits 8 to 15 are indices 6584 to 6591.
            Line_II = 411
            For Line = 0 To 3
                Define.GetActionName(Line_II * 16 + 8 + 2 * Line) = Config_string_define_dis(126 + Line) & "反馈失败"
                Define.GetActionName(Line_II * 16 + 9 + 2 * Line) = Config_string_define_dis(126 + Line) & "请求失败"
            Next

            ' Word 414 bits 8 to 15 are indices 6632 to 6639.
            Line_II = 414
            For Line = 0 To 3
                Define.GetActionName(Line_II * 16 + 8 + 2 * Line) = Config_string_define_dis(126 + Line) & "反馈失败"
                Define.GetActionName(Line_II * 16 + 9 + 2 * Line) = Config_string_define_dis(126 + Line) & "请求失败"
            Next
            ' Word 417 bits 8 to 15 are indices 6680 to 6687.
            Line_II = 417
            For Line = 0 To 3
                Define.GetActionName(Line_II * 16 + 8 + 2 * Line) = Config_string_define_dis(126 + Line) & "反馈失败"
                Define.GetActionName(Line_II * 16 + 9 + 2 * Line) = Config_string_define_dis(126 + Line) & "请求失败"
            Next
            ' Word 420 bits 8 to 15 are indices 6728 to 6735.
            Line_II = 420
            For Line = 0 To 3
                Define.GetActionName(Line_II * 16 + 8 + 2 * Line) = Config_string_define_dis(126 + Line) & "反馈失败"
                Define.GetActionName(Line_II * 16 + 9 + 2 * Line) = Config_string_define_dis(126 + Line) & "请求失败"
            Next
            ' Word 423 bits 8 to 15 are indices 6776 to 6783, the last entries of the SC words.
            Line_II = 423
            For Line = 0 To 3
                Define.GetActionName(Line_II * 16 + 8 + 2 * Line) = Config_string_define_dis(126 + Line) & "反馈失败"
                Define.GetActionName(Line_II * 16 + 9 + 2 * Line) = Config_string_define_dis(126 + Line) & "请求失败"
            Next

        Else
            ' The Else runs for InitValue(1) = 1 and for any other non-zero value. The English
            ' suffix starts with a space so it reads as "name Feedback Fail". With an empty name
            ' the text starts with that space.
            Line_II = 530
            ' Names 130 to 137 fill word 530 (base 8480) in pairs, as in the Chinese branch above.
            For Line = 0 To 7
                ' Line = 0 writes index 8480 from name 130. The result is the configured name
                ' followed by the English suffix, so any name N becomes N plus " Feedback Fail".
                Define.GetActionName(Line_II * 16 + 0 + 2 * Line) = Config_string_define_dis(130 + Line) & " Feedback Fail"
                Define.GetActionName(Line_II * 16 + 1 + 2 * Line) = Config_string_define_dis(130 + Line) & " Request Fail"
            Next
            Line_II = 531
            For Line = 0 To 7
                ' Line = 7 writes 8510 and 8511 from name 145, the same indices as in the Chinese
                ' branch.
                Define.GetActionName(Line_II * 16 + 0 + 2 * Line) = Config_string_define_dis(138 + Line) & " Feedback Fail"
                Define.GetActionName(Line_II * 16 + 1 + 2 * Line) = Config_string_define_dis(138 + Line) & " Request Fail"
            Next


            ' For values of InitValue(1) other than 0 and 1, the language branch wrote nothing in
            ' words 406 to 423. After these loops, bits 8 to 15 of every third word hold text, and
            ' all other bits of those words are Nothing.
            Line_II = 408
            For Line = 0 To 3
                ' Word 408 (base 6528), bits 8 to 15. The same names 126 to 129 go into the third
                ' word of each of the six groups.
                Define.GetActionName(Line_II * 16 + 8 + 2 * Line) = Config_string_define_dis(126 + Line) & " Feedback Fail"
                Define.GetActionName(Line_II * 16 + 9 + 2 * Line) = Config_string_define_dis(126 + Line) & " Request Fail"
            Next
            Line_II = 411
            For Line = 0 To 3
                ' Word 411 bits 8 to 15 are indices 6584 to 6591.
                Define.GetActionName(Line_II * 16 + 8 + 2 * Line) = Config_string_define_dis(126 + Line) & " Feedback Fail"
                Define.GetActionName(Line_II * 16 + 9 + 2 * Line) = Config_string_define_dis(126 + Line) & " Request Fail"
            Next

            Line_II = 414
            For Line = 0 To 3
                ' Word 414 bits 8 to 15 are indices 6632 to 6639.
                Define.GetActionName(Line_II * 16 + 8 + 2 * Line) = Config_string_define_dis(126 + Line) & " Feedback Fail"
                Define.GetActionName(Line_II * 16 + 9 + 2 * Line) = Config_string_define_dis(126 + Line) & " Request Fail"
            Next
            Line_II = 417
            For Line = 0 To 3
                ' Word 417 bits 8 to 15 are indices 6680 to 6687.
                Define.GetActionName(Line_II * 16 + 8 + 2 * Line) = Config_string_define_dis(126 + Line) & " Feedback Fail"
                Define.GetActionName(Line_II * 16 + 9 + 2 * Line) = Config_string_define_dis(126 + Line) & " Request Fail"
            Next
            Line_II = 420
            For Line = 0 To 3
                ' Word 420 bits 8 to 15 are indices 6728 to 6735.
                Define.GetActionName(Line_II * 16 + 8 + 2 * Line) = Config_string_define_dis(126 + Line) & " Feedback Fail"
                Define.GetActionName(Line_II * 16 + 9 + 2 * Line) = Config_string_define_dis(126 + Line) & " Request Fail"
            Next
            Line_II = 423
            For Line = 0 To 3
                ' Word 423 bits 8 to 15 are indices 6776 to 6783.
                Define.GetActionName(Line_II * 16 + 8 + 2 * Line) = Config_string_define_dis(126 + Line) & " Feedback Fail"
                Define.GetActionName(Line_II * 16 + 9 + 2 * Line) = Config_string_define_dis(126 + Line) & " Request Fail"
            Next

        End If

        ''================================================================================
        ''================================================================================

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '' PLC Alarm and block and trip
        ''================================================================================
        Line_II = 4
        ' Third pass, run for every InitValue(1) value and after both branches, so the configured
        ' names replace the fixed texts. The assignments are unconditional: an empty configured
        ' name replaces a text such as "Input 1 ELE Trip" with an empty one. Inputs 1 to 6 take
        ' names 4 to 9, input 7 takes name 0, and inputs 8 and 9 take names 1 and 2. Here word 4
        ' bits 9 to 14 are indices 73 to 78.
        For Line = 0 To 5
            ' Each entry takes the configured element as it is, with nothing added, so a Nothing
            ' element leaves the entry Nothing. The feedback pass differs: its concatenation
            ' always yields a string. In the Chinese table, indices 73 to 78 held JianKong4 member
            ' names until this loop.
            Define.GetActionName(Line_II * 16 + 9 + Line) = Config_string_define_dis(4 + Line)
        Next
        ' Index 64+9+6 = 79 is bit 15 of word 4, input 7. It takes name 0, not name 10, which
        ' belongs to the EX1 inputs.
        Define.GetActionName(Line_II * 16 + 9 + 6) = Config_string_define_dis(0)
        ''================================================================================
        Line_II = 5
        For Line = 0 To 1
            ' Word 5 bits 0 and 1 (indices 80 and 81) are inputs 8 and 9, taking names 1 and 2.
            ' This completes the input mapping started in word 4.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(1 + Line)
        Next
        ''================================================================================

        Line_II = 6
        ' Each pass writes two words. The second line's index Line_II*16+16+Line is word
        ' Line_II+1. Here indices 96 to 111 (word 6) get names 10 to 25 and indices 112 to 127
        ' (word 7) get names 26 to 41, the two sets of 16 extension inputs.
        For Line = 0 To 15
            ' Line = 0 writes index 96 from name 10 and index 112 from name 26. Line = 15 writes
            ' index 111 from name 25 and index 127 from name 41.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(10 + Line)
            Define.GetActionName(Line_II * 16 + 0 + 16 + Line) = Config_string_define_dis(26 + Line)
        Next

        ''================================================================================
        Line_II = 9
        ' Word 9 bits 0 to 9 (indices 144 to 153) get names 106 to 115, PLC functions 1 to 10.
        ' Bits 10 to 15 keep their fixed text.
        For Line = 0 To 9
            ' Line = 9 writes index 153 from name 115, the tenth PLC function name.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(106 + Line)
        Next
        ''=================2013_12_27 generator 2-8
        ''================================================================================
        Line_II = 12
        ' Word 12 (base 192) uses the same input mapping as word 4: bits 9 to 14 get names 4 to 9,
        ' and bit 15 gets name 0 below.
        For Line = 0 To 5
            ' Line = 0 writes index 201 from name 4, and Line = 5 writes index 206 from name 9.
            Define.GetActionName(Line_II * 16 + 9 + Line) = Config_string_define_dis(4 + Line)
        Next
        ' Index 192 + 15 = 207 gets name 0, as index 79 does in word 4.
        Define.GetActionName(Line_II * 16 + 9 + 6) = Config_string_define_dis(0)
        ''================================================================================
        Line_II = 13
        For Line = 0 To 1
            ' Indices 208 and 209 get names 1 and 2.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(1 + Line)
        Next
        ''================================================================================
        For Line = 0 To 8
            ' Line_II is still 13 here. Bits 7 to 15 of word 13 (indices 215 to 223) get names 106
            ' to 114, PLC functions 1 to 9. The tenth name, 115, goes to word 16 bit 7 below.
            Define.GetActionName(Line_II * 16 + 7 + Line) = Config_string_define_dis(106 + Line)
        Next
        ''================================================================================
        Line_II = 14
        ' Index 224 gets name 10, and so on up to index 255, which gets name 41. These are the
        ' same 32 names as in words 6 and 7.
        For Line = 0 To 15
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(10 + Line)
            Define.GetActionName(Line_II * 16 + 0 + 16 + Line) = Config_string_define_dis(26 + Line)
        Next

        ' Here 16 is a word number, not the index 16 it was in the English branch. 16 * 16 gives
        ' the base 256.
        Line_II = 16
        ' Index 16*16+7 = 263 is word 16 bit 7, the position of PLC function 10 in the fixed list.
        Define.GetActionName(Line_II * 16 + 7) = Config_string_define_dis(115)

        ''================================================================================
        ''''''''''''SC Alarm and block and trip
        ''================================================================================
        Line_II = 19
        ' Word 19 (base 304) repeats the input mapping of word 4 for bits 9 to 15.
        For Line = 0 To 5
            ' Line = 0 writes index 313 from name 4, and Line = 5 writes index 318 from name 9.
            Define.GetActionName(Line_II * 16 + 9 + Line) = Config_string_define_dis(4 + Line)
        Next
        ' Index 304 + 15 = 319 gets name 0.
        Define.GetActionName(Line_II * 16 + 9 + 6) = Config_string_define_dis(0)
        ''================================================================================
        Line_II = 20
        For Line = 0 To 1
            ' Word 20 bits 0 and 1 (indices 320 and 321) get names 1 and 2 for inputs 8 and 9.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(1 + Line)
        Next
        ''================================================================================
        Line_II = 21

        For Line = 0 To 15
            ' Words 21 and 22 (indices 336 to 367) get the extension input names 10 to 41 in the
            ' same two-word pattern as words 6 and 7.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(10 + Line)
            ' Index 352 gets name 26, and index 367 gets name 41.
            Define.GetActionName(Line_II * 16 + 0 + 16 + Line) = Config_string_define_dis(26 + Line)
        Next

        ''================================================================================
        Line_II = 24
        For Line = 0 To 9
            ' Word 24 bits 0 to 9 (indices 384 to 393) get PLC function names 106 to 115.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(106 + Line)
        Next
        ''================================================================================
        ''================================================================================
        Line_II = 27
        For Line = 0 To 5
            ' Word 27 (base 432) repeats the input mapping for bits 9 to 15.
            Define.GetActionName(Line_II * 16 + 9 + Line) = Config_string_define_dis(4 + Line)
        Next
        ' Index 432 + 15 = 447 gets name 0.
        Define.GetActionName(Line_II * 16 + 9 + 6) = Config_string_define_dis(0)
        ''================================================================================
        Line_II = 28
        For Line = 0 To 1
            ' Indices 448 and 449 get names 1 and 2.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(1 + Line)
        Next
        ''================================================================================
        For Line = 0 To 6
            ' Line_II is still 28. Bits 9 to 15 of word 28 (indices 457 to 463) get names 106 to
            ' 112. The other three PLC function names go to word 31.
            Define.GetActionName(Line_II * 16 + 9 + Line) = Config_string_define_dis(106 + Line)
        Next
        ''================================================================================
        Line_II = 29

        For Line = 0 To 15
            ' Words 29 and 30 run from index 464, which takes name 10, to index 495, which takes
            ' name 41.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(10 + Line)
            Define.GetActionName(Line_II * 16 + 0 + 16 + Line) = Config_string_define_dis(26 + Line)
        Next

        ''================================================================================
        Line_II = 31
        For Line = 0 To 2
            ' Word 31 bits 8 to 10 (indices 504 to 506) get names 113 to 115, finishing the ten
            ' PLC functions split across words 28 and 31.
            Define.GetActionName(Line_II * 16 + 8 + Line) = Config_string_define_dis(113 + Line)
        Next
        ''================================================================================
        Line_II = 32
        For Line = 0 To 9
            ' Word 32 bits 0 to 9 (indices 512 to 521) get names 106 to 115.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(106 + Line)
        Next
        ''================================================================================
        Line_II = 33
        For Line = 0 To 5
            ' Word 33 shifts the input mapping one bit up, because bit 0 holds a fixed text. Bits
            ' 1 to 6 (indices 529 to 534) get names 4 to 9.
            Define.GetActionName(Line_II * 16 + 1 + Line) = Config_string_define_dis(4 + Line)
        Next
        For Line = 0 To 2
            ' Bits 7 to 9 (indices 535 to 537) get names 0 to 2 for inputs 7 to 9. Bits 10 to 13
            ' keep their fixed input texts, since no configured name covers them.
            Define.GetActionName(Line_II * 16 + 7 + Line) = Config_string_define_dis(0 + Line)
        Next
        ''================================================================================
        Line_II = 34

        For Line = 0 To 15
            ' Words 34 and 35 (indices 544 to 575) get all 32 extension input names, including bit
            ' 15 of each word. The English list leaves those two bits unset.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(10 + Line)
            ' The second line writes word 35 (indices 560 to 575) from names 26 to 41.
            Define.GetActionName(Line_II * 16 + 0 + 16 + Line) = Config_string_define_dis(26 + Line)
        Next

        ''================================================================================
        ''================================================================================
        Line_II = 51
        ' The words from here to the end repeat the pattern above 47 words later, matching the
        ' layout of words 49 to 63. Word 51 starts at 51*16 = 816.
        For Line = 0 To 5
            ' Line = 5 writes index 830 from name 9.
            Define.GetActionName(Line_II * 16 + 9 + Line) = Config_string_define_dis(4 + Line)
        Next
        ' Index 816 + 15 = 831 gets name 0.
        Define.GetActionName(Line_II * 16 + 9 + 6) = Config_string_define_dis(0)
        ''================================================================================
        Line_II = 52
        For Line = 0 To 1
            ' Word 52 bits 0 and 1 (indices 832 and 833) get names 1 and 2.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(1 + Line)
        Next
        ''================================================================================
        ''================================================================================
        Line_II = 53

        For Line = 0 To 15
            ' Words 53 and 54 (indices 848 to 879) get the extension input names 10 to 41.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(10 + Line)
            ' The second line writes word 54 (indices 864 to 879).
            Define.GetActionName(Line_II * 16 + 0 + 16 + Line) = Config_string_define_dis(26 + Line)
        Next

        ''================================================================================
        Line_II = 56
        For Line = 0 To 9
            ' Word 56 bits 0 to 9 (indices 896 to 905) get PLC function names 106 to 115.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(106 + Line)
        Next

        ''================================================================================
        ''================================================================================
        Line_II = 59
        For Line = 0 To 5
            ' Word 59 (base 944) repeats the input mapping for bits 9 to 15.
            Define.GetActionName(Line_II * 16 + 9 + Line) = Config_string_define_dis(4 + Line)
        Next
        ' Index 944 + 15 = 959 gets name 0.
        Define.GetActionName(Line_II * 16 + 9 + 6) = Config_string_define_dis(0)
        ''================================================================================
        Line_II = 60
        For Line = 0 To 1
            ' Indices 960 and 961 get names 1 and 2.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(1 + Line)
        Next
        ''================================================================================
        For Line = 0 To 8
            ' Line_II is still 60. Bits 7 to 15 of word 60 (indices 967 to 975) get names 106 to
            ' 114, and name 115 goes to word 63 bit 7 below.
            Define.GetActionName(Line_II * 16 + 7 + Line) = Config_string_define_dis(106 + Line)
        Next
        ''================================================================================
        Line_II = 61

        For Line = 0 To 15
            ' Words 61 and 62 (indices 976 to 1007) get the extension input names 10 to 41.
            Define.GetActionName(Line_II * 16 + 0 + Line) = Config_string_define_dis(10 + Line)
            ' The second line writes word 62, indices 992 to 1007.
            Define.GetActionName(Line_II * 16 + 0 + 16 + Line) = Config_string_define_dis(26 + Line)
        Next

        ''================================================================================
        Line_II = 63
        ' Index 63*16+7 = 1015 is word 63 bit 7, the mirror of index 263 in word 16.
        Define.GetActionName(Line_II * 16 + 7) = Config_string_define_dis(115)

        ''================================================================================
    End Sub
    ''==============================================
End Module
