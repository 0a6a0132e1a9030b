Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is shared by every block in the loader, and it is left at 30 when the loader returns.
    ''' </summary>
    Private index_no As Integer

    ''' <summary>
    ''' Fills rows 1 to 30 of every array with fixed values and clears nothing, so running it again
    ''' writes the same data. Each block must set index_no before its twenty assignments. Without
    ''' that line, a block overwrites the row before it and leaves its own row empty.
    ''' </summary>
    Public Sub set_sound_inf_st1()

        ' Rows are filled in order from 1 to 30, each row taking one pair in column 1 and column
        ' 2; row 0 and column 0 of every array are never written by this loader.
        index_no = 1
        ' In every row and column the file name is the spelling followed by ".wav", so a changed
        ' word needs both lines changed together.
        file_name(index_no, 1) = "pull.wav"
        spell(index_no, 1) = "pull"
        ' In this pair the mark is the first letter of both spelling and transcription: start 0,
        ' length 1, selecting "p" and "b".
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "pʊl"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        ' The hint text is constant per column across all 30 rows: "濁らない音" in column 1 and "濁る音"
        ' in column 2.
        hint(index_no, 1) = "濁らない音"
        ' Meanings are Japanese, with senses separated by full-width commas and "；".
        mean(index_no, 1) = "引く"

        ' Column 2 holds the partner word; here only the marked first letter differs, "b" against
        ' "p", at the same offset 0 and length 1 as column 1.
        file_name(index_no, 2) = "bull.wav"
        spell(index_no, 2) = "bull"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "bʊl"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "雄牛"


        ' Setting index_no to 2 here is what moves the next eighteen assignments off row 1; each
        ' column takes nine of them, one per array.
        index_no = 2
        file_name(index_no, 1) = "pay.wav"
        spell(index_no, 1) = "pay"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "peɪ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "支払う"

        ' As in row 1, both sides mark offset 0 in spelling and transcription, since "p" and "b"
        ' lead both "pay" and "peɪ" and their partners.
        file_name(index_no, 2) = "bay.wav"
        spell(index_no, 2) = "bay"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "beɪ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "湾"

        ' Rows 1 to 4 all mark offset 0 in both strings; row 5 is the first row where the spelling
        ' and transcription offsets differ.
        index_no = 3
        file_name(index_no, 1) = "pill.wav"
        spell(index_no, 1) = "pill"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "pɪl"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "丸薬，ピル"

        ' The spelling "bill" has four characters and the transcription "bɪl" three, but the mark
        ' at offset 0 is unaffected because it comes before the place where they differ.
        file_name(index_no, 2) = "bill.wav"
        spell(index_no, 2) = "bill"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "bɪl"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "請求書，勘定書，ビラ，紙幣"

        ' In "pæk", "æ" is one character for the one letter "a", so the strings line up position
        ' by position, though only offset 0 is marked.
        index_no = 4
        file_name(index_no, 1) = "pack.wav"
        spell(index_no, 1) = "pack"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "pæk"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "荷物，包み"

        file_name(index_no, 2) = "back.wav"
        spell(index_no, 2) = "back"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "bæk"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "背，後ろ"

        ' Row 5 is the first row whose marked consonant is not initial; from here each block's
        ' offsets have to be checked against its own two strings.
        index_no = 5
        file_name(index_no, 1) = "rope.wav"
        spell(index_no, 1) = "rope"
        ' The final consonant comes before a silent "e", so the spelling offset is 2 ("p" in
        ' "rope"). The transcription offset is 3 ("p" in "roʊp"), because "o" and "ʊ" count as two
        ' characters.
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "roʊp"
        phonetic_mark_start(index_no, 1) = 3
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "ロープ，なわ，綱"

        ' "robe" keeps the offsets of "rope": spelling 2 for "b" and transcription 3 for "b" in
        ' "roʊb", since the two words differ only at that position.
        file_name(index_no, 2) = "robe.wav"
        spell(index_no, 2) = "robe"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "roʊb"
        phonetic_mark_start(index_no, 2) = 3
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "ローブ，長くてゆるやかな外衣"


        ' Although "but" starts with "b", the mark here is the final "t" at offset 2; the contrast
        ' in this row is "t" against "d", not the initial letter.
        index_no = 6
        file_name(index_no, 1) = "but.wav"
        spell(index_no, 1) = "but"
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "bʌt"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "しかし"

        ' "bud" and "bʌd" both have three characters with "d" last, so offset 2 serves both
        ' strings.
        file_name(index_no, 2) = "bud.wav"
        spell(index_no, 2) = "bud"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "bʌd"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "芽，つぼみ"


        ' The pair "neat" and "need" marks the last letter, offset 3 in the four-letter spelling.
        index_no = 7
        file_name(index_no, 1) = "neat.wav"
        spell(index_no, 1) = "neat"
        spell_mark_start(index_no, 1) = 3
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "niːt"
        ' The length mark "ː" is a character of its own, so "t" sits at offset 3 in "niːt", the
        ' same offset as "t" in "neat".
        phonetic_mark_start(index_no, 1) = 3
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "きちんとした，さっぱりした"

        ' "need" has "d" at offset 3, and "niːd" has it at offset 3 too, for the same reason as
        ' "neat".
        file_name(index_no, 2) = "need.wav"
        spell(index_no, 2) = "need"
        spell_mark_start(index_no, 2) = 3
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "niːd"
        phonetic_mark_start(index_no, 2) = 3
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "必要，必要とする"

        ' "want" and "w@nt" are both four characters long, so the spelling and transcription
        ' offsets coincide at 3.
        index_no = 8
        file_name(index_no, 1) = "want.wav"
        spell(index_no, 1) = "want"
        spell_mark_start(index_no, 1) = 3
        spell_mark_length(index_no, 1) = 1
        ' "@" takes one character like any other, so offset 3 still reaches "t" in "w@nt".
        phonetic(index_no, 1) = "w@nt"
        phonetic_mark_start(index_no, 1) = 3
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "欲する，…したい"

        ' "wand" mirrors "want", changing only the final consonant, so all offsets and lengths
        ' match column 1.
        file_name(index_no, 2) = "wand.wav"
        spell(index_no, 2) = "wand"
        spell_mark_start(index_no, 2) = 3
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "w@nd"
        phonetic_mark_start(index_no, 2) = 3
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "棒，つえ"

        ' Here the mark goes back to offset 0: "t" in "tie" and "t" in "t@ɪ".
        index_no = 9
        file_name(index_no, 1) = "tie.wav"
        spell(index_no, 1) = "tie"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "t@ɪ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "結ぶ，ネクタイ"

        ' "d" sits at offset 0 in both "die" and "d@ɪ".
        file_name(index_no, 2) = "die.wav"
        spell(index_no, 2) = "die"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "d@ɪ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "死ぬ； さいころ"

        ' In "mate" the final "e" is silent, so the marked "t" is at offset 2 rather than at the
        ' end of the word.
        index_no = 10
        file_name(index_no, 1) = "mate.wav"
        spell(index_no, 1) = "mate"
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "meɪt"
        ' Offset 2 in "mate" is "t". In "meɪt", "e" and "ɪ" are two characters, which moves "t" to
        ' 3.
        phonetic_mark_start(index_no, 1) = 3
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "仲間，相棒； [チェス]詰み"

        ' "made" copies the offsets of "mate": "d" at 2 in the spelling and at 3 in "meɪd".
        file_name(index_no, 2) = "made.wav"
        spell(index_no, 2) = "made"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "meɪd"
        phonetic_mark_start(index_no, 2) = 3
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "make（作る） の過去形･過去分詞"

        ' The spelling mark selects "c" while the transcription mark selects "k" at offset 0 in
        ' "koʊld"; the two marks are tied by their positions, not by equal characters.
        index_no = 11
        file_name(index_no, 1) = "cold.wav"
        spell(index_no, 1) = "cold"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "koʊld"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "寒い，冷たい"

        ' The partner "gold" marks its initial "g" at offset 0 in the spelling.
        file_name(index_no, 2) = "gold.wav"
        spell(index_no, 2) = "gold"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        ' "#" counts as one character, and offset 0 with length 1 selects it in "#oʊld".
        phonetic(index_no, 2) = "#oʊld"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "金"

        ' Row 12 marks the end of the word: offset 2 in "beck" is where the two letters "c" and
        ' "k" begin.
        index_no = 12
        file_name(index_no, 1) = "beck.wav"
        spell(index_no, 1) = "beck"
        spell_mark_start(index_no, 1) = 2
        ' The spelling mark covers two letters, "ck" (offset 2, length 2), while the transcription
        ' mark covers the single "k". Spelling and transcription lengths need not match, and the
        ' partner "beg" uses length 1.
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "bek"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "手まねき，（合図の）うなずき"

        ' "beg" has a single final "g" at offset 2 with length 1 in the spelling.
        file_name(index_no, 2) = "beg.wav"
        spell(index_no, 2) = "beg"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        ' "#" stands at offset 2 in "be#", the same place "g" has in "beg"; rows 11, 13, 14 and 15
        ' also put "#" at the offset where "g" is written.
        phonetic(index_no, 2) = "be#"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "請う，求める，懇願する"

        ' "cap" marks the initial "c", matching "k" at offset 0 in "kæp", as in row 11.
        index_no = 13
        file_name(index_no, 1) = "cap.wav"
        spell(index_no, 1) = "cap"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "kæp"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "（縁なしの）帽子，キャップ"

        file_name(index_no, 2) = "gap.wav"
        spell(index_no, 2) = "gap"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        ' "#æp" puts "#" at offset 0, under the "g" of "gap".
        phonetic(index_no, 2) = "#æp"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "割れ目，ギャップ"

        ' "pick" has the same shape as "beck": offset 2, length 2 for "ck" in the spelling, and
        ' length 1 for "k" in "pɪk".
        index_no = 14
        file_name(index_no, 1) = "pick.wav"
        spell(index_no, 1) = "pick"
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "pɪk"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "突く，選ぶ"

        ' "pig" marks only "g" at offset 2; every column 2 spelling in this loader uses length 1,
        ' and only column 1 spellings use length 2.
        file_name(index_no, 2) = "pig.wav"
        spell(index_no, 2) = "pig"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "pɪ#"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "豚"

        index_no = 15
        ' The same recording and spelling appear in row 4, where the mark is the initial "b". Here
        ' the mark is the final "ck". Marks belong to the row, not the file, so editing either row
        ' leaves the other unchanged.
        file_name(index_no, 1) = "back.wav"
        spell(index_no, 1) = "back"
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "bæk"
        ' In "bæk", "k" is at offset 2 with length 1, the same mark as "k" in "bek" and "pɪk".
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "背，後ろ"

        ' "bag" takes "g" at offset 2, and "bæ#" has "#" at that same offset.
        file_name(index_no, 2) = "bag.wav"
        spell(index_no, 2) = "bag"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "bæ#"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "袋，バッグ"


        ' Rows 16 to 18 contrast initial "s" and "z", all at offset 0 with length 1 in both
        ' strings.
        index_no = 16
        file_name(index_no, 1) = "seal.wav"
        spell(index_no, 1) = "seal"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "siːl"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "印，封印，シール； アザラシ"

        file_name(index_no, 2) = "zeal.wav"
        spell(index_no, 2) = "zeal"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "ziːl"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "熱心，熱中"


        ' "sip" and "zip" have three letters and three transcription characters each, so every
        ' position lines up; only offset 0 is marked.
        index_no = 17
        file_name(index_no, 1) = "sip.wav"
        spell(index_no, 1) = "sip"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "sɪp"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "ちびちび飲む，ひと口"

        file_name(index_no, 2) = "zip.wav"
        spell(index_no, 2) = "zip"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "zɪp"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "ビュッ（という音）； ジッパー"


        ' "sue" and "zoo" differ in spelling after the first letter, while "suː" and "zuː" differ
        ' only at offset 0, and the mark covers only that offset.
        index_no = 18
        file_name(index_no, 1) = "sue.wav"
        spell(index_no, 1) = "sue"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "suː"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "訴える，訴訟を起こす"

        file_name(index_no, 2) = "zoo.wav"
        spell(index_no, 2) = "zoo"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "zuː"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "動物園"

        ' The spelling mark selects "c" while the transcription mark selects "s", so the marked
        ' characters differ between the two strings as well as their offsets.
        index_no = 19
        file_name(index_no, 1) = "price.wav"
        spell(index_no, 1) = "price"
        ' Offset 3 in "price" is "c", and offset 4 in "pr@ɪs" is "s".
        spell_mark_start(index_no, 1) = 3
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "pr@ɪs"
        phonetic_mark_start(index_no, 1) = 4
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "価格，値段"

        ' "prize" copies the "price" offsets: "z" at 3 in the spelling and at 4 in "pr@ɪz", where
        ' "@" and "ɪ" take two characters.
        file_name(index_no, 2) = "prize.wav"
        spell(index_no, 2) = "prize"
        spell_mark_start(index_no, 2) = 3
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "pr@ɪz"
        phonetic_mark_start(index_no, 2) = 4
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "賞，賞品，賞金"

        ' Rows 20 to 24 pair a word with "ʧ" in its transcription against one with "ʤ" at the same
        ' offset.
        index_no = 20
        file_name(index_no, 1) = "chump.wav"
        spell(index_no, 1) = "chump"
        spell_mark_start(index_no, 1) = 0
        ' The spelling mark is the two letters "ch" (length 2), while the transcription has the
        ' single symbol "ʧ" at offset 0 with length 1.
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "ʧʌmp"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "短い丸太切れ，ばか"

        ' "jump" marks the single letter "j" against "ʤ", so column 2 uses length 1 where column 1
        ' used 2 for "ch".
        file_name(index_no, 2) = "jump.wav"
        spell(index_no, 2) = "jump"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "ʤʌmp"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "跳ぶ，跳び越える"


        ' "cheer" repeats the row 20 shape: "ch" at offset 0 with length 2 against "ʧ" with length
        ' 1.
        index_no = 21
        file_name(index_no, 1) = "cheer.wav"
        spell(index_no, 1) = "cheer"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "ʧɪɚ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "かっさい，応援する，乾杯"

        ' "jeer" uses length 1 for "j"; "ʤɪɚ" has three characters and "ʤ" is the first.
        file_name(index_no, 2) = "jeer.wav"
        spell(index_no, 2) = "jeer"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "ʤɪɚ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "あざける，やじる"


        ' "choke" has "ch" at 0 with length 2, and "ʧoʊk" has "ʧ" at 0, so only the lengths of the
        ' two marks differ.
        index_no = 22
        file_name(index_no, 1) = "choke.wav"
        spell(index_no, 1) = "choke"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "ʧoʊk"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "窒息させる，息が詰まる"

        ' "joke" marks "j" at 0 in the spelling and "ʤ" at 0 in "ʤoʊk".
        file_name(index_no, 2) = "joke.wav"
        spell(index_no, 2) = "joke"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "ʤoʊk"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "冗談，ジョーク"

        ' In row 23 the spelling offset, 3, is one ahead of the transcription offset, 2, on both
        ' sides, because "tch" and "dge" take three letters where the transcription has one
        ' character.
        index_no = 23
        file_name(index_no, 1) = "batch.wav"
        spell(index_no, 1) = "batch"
        ' Offset 3 with length 2 in "batch" selects "ch", leaving "t" at offset 2 unmarked. In
        ' "bæʧ", offset 2 selects "ʧ".
        spell_mark_start(index_no, 1) = 3
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "bæʧ"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "一組，（パン･陶器などの）ひと焼き分"

        file_name(index_no, 2) = "badge.wav"
        spell(index_no, 2) = "badge"
        ' Offset 3 with length 1 in "badge" selects only "g".
        spell_mark_start(index_no, 2) = 3
        spell_mark_length(index_no, 2) = 1
        ' In "bæʤ", offset 2 selects "ʤ", the last character, in the same place as "ʧ" in column
        ' 1.
        phonetic(index_no, 2) = "bæʤ"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "記章，バッジ"

        index_no = 24
        file_name(index_no, 1) = "rich.wav"
        spell(index_no, 1) = "rich"
        ' "rich" marks "ch" at offset 2 with length 2, while "ridge" marks "g" at offset 3 with
        ' length 1. The two sides of a pair may differ in spelling offset as well as length,
        ' though their transcription offsets here are both 2.
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        ' "rɪʧ" has three characters, so offset 2 with length 1 selects its last one, "ʧ".
        phonetic(index_no, 1) = "rɪʧ"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "金持ちの，豊かな "

        ' "ridge" follows "badge": offset 3 selects "g", leaving "d" at 2 and "e" at 4 outside the
        ' mark.
        file_name(index_no, 2) = "ridge.wav"
        spell(index_no, 2) = "ridge"
        spell_mark_start(index_no, 2) = 3
        spell_mark_length(index_no, 2) = 1
        ' "rɪʤ" ends in "ʤ" at offset 2, matching "ʧ" in "rɪʧ".
        phonetic(index_no, 2) = "rɪʤ"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "山の背，尾根"


        ' Rows 25 to 28 contrast initial "f" and "v", each at offset 0 with length 1.
        index_no = 25
        file_name(index_no, 1) = "fan.wav"
        spell(index_no, 1) = "fan"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "fæn"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "うちわ，扇，ファン； 熱心な愛好者"

        file_name(index_no, 2) = "van.wav"
        spell(index_no, 2) = "van"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "væn"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "バン，屋根のあるトラック"


        ' "fast" and "vast" follow the same four-character pattern in both strings, "fæst" and
        ' "væst".
        index_no = 26
        file_name(index_no, 1) = "fast.wav"
        spell(index_no, 1) = "fast"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "fæst"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "速い，固定した； 断食する"

        file_name(index_no, 2) = "vast.wav"
        spell(index_no, 2) = "vast"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "væst"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "広大な，莫大な"


        ' "fault" has five letters and "fɔːlt" five characters, "ː" among them; only offset 0 is
        ' used, so neither count affects the marks.
        index_no = 27
        file_name(index_no, 1) = "fault.wav"
        spell(index_no, 1) = "fault"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "fɔːlt"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "欠点，過失"

        file_name(index_no, 2) = "vault.wav"
        spell(index_no, 2) = "vault"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "vɔːlt"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "アーチ形天井，地下貯蔵室"

        ' "few" and "view" differ in spelling length, three letters against four, but the mark
        ' stays on the first letter.
        index_no = 28
        file_name(index_no, 1) = "few.wav"
        spell(index_no, 1) = "few"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "fjuː"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "ほとんどない，（a few ： 少しはある）"

        file_name(index_no, 2) = "view.wav"
        spell(index_no, 2) = "view"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "vjuː"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "視界，景色，見ること"


        ' Row 29 moves the "f" and "v" contrast to the end of the word: "f" is at offset 2 in
        ' "safe", before the silent "e".
        index_no = 29
        file_name(index_no, 1) = "safe.wav"
        spell(index_no, 1) = "safe"
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "seɪf"
        phonetic_mark_start(index_no, 1) = 3
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "安全な"

        ' "save" marks "v" at 2; in "seɪv", "e" and "ɪ" push it to 3, as in row 10.
        file_name(index_no, 2) = "save.wav"
        spell(index_no, 2) = "save"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "seɪv"
        phonetic_mark_start(index_no, 2) = 3
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "救う，蓄える"

        ' In row 30 both spelling offsets are 3: "f" ends "leaf", while "v" in "leave" is still
        ' followed by "e".
        index_no = 30
        file_name(index_no, 1) = "leaf.wav"
        spell(index_no, 1) = "leaf"
        spell_mark_start(index_no, 1) = 3
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "liːf"
        phonetic_mark_start(index_no, 1) = 3
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "濁らない音"
        mean(index_no, 1) = "葉，(書物の)1 枚"

        ' "liːv" puts "v" at offset 3 because "ː" takes a character of its own, the same offset
        ' "v" has in "leave".
        file_name(index_no, 2) = "leave.wav"
        spell(index_no, 2) = "leave"
        spell_mark_start(index_no, 2) = 3
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "liːv"
        phonetic_mark_start(index_no, 2) = 3
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "濁る音"
        mean(index_no, 2) = "去る，残す"

    End Sub

End Class
