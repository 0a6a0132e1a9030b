Option Strict On
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'it's belong to set_sound_inf

    ''' <summary>
    ''' Fills pairs 104 to 131, each exactly once, and touches no other pair numbers. Every entry
    ''' keeps start + length within its own string, e.g. "tax": 2 + 1 = 3 = Len("tax").
    ''' </summary>
    Public Sub set_sound_inf_st6()
        ' Nothing checks for duplicates, so reusing a pair number already set above would silently
        ' replace that pair.
        index_no = 104
        ' Only the bare file name is stored, and in every entry here it is the spelling followed
        ' by ".wav".
        file_name(index_no, 1) = "bland.wav"
        ' The spelling and the phonetic string each get their own start and length, so the two
        ' marks are set independently of each other; here start 0 with length 2 selects "bl" in
        ' "bland" and also "bl" in "blænd".
        spell(index_no, 1) = "bland"
        ' In every entry of this method the spelling start equals the phonetic start, and both
        ' items of a pair share that start: 0 for a cluster at the front of the word, 2 for a
        ' cluster at the end.
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "blænd"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        ' In every entry here, the full-width digit in the hint matches phonetic_mark_length, not
        ' spell_mark_length: 2 for two-sound clusters and 3 for "skw", "spr" and "str". If a
        ' phonetic length is changed, the hint must be changed with it.
        hint(index_no, 1) = "２つの音を１つの音のように"
        ' mean holds the gloss as one free-text string. Several senses are joined with full-width
        ' commas inside that string, and nothing in this method splits them into separate fields.
        mean(index_no, 1) = "温和な，人当たりがよい，おもしろみのない"

        ' index_no is not changed between the two items, so item 2 lands in the same pair as item
        ' 1. The pair contrasts "bl" with "br" at the same offsets and with the same span lengths.
        file_name(index_no, 2) = "brand.wav"
        spell(index_no, 2) = "brand"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "brænd"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "商標，ブランド，焼き印，燃えさし"

        ' index_no is a shared field rather than a local, so each group writes to whatever pair
        ' number it last held. Leaving out this reassignment would make the next two items
        ' overwrite pair 104.
        index_no = 105
        file_name(index_no, 1) = "plate.wav"
        spell(index_no, 1) = "plate"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        ' "pleɪt" has five characters because "eɪ" counts as two, yet the span of 2 starting at 0
        ' still covers only "pl".
        phonetic(index_no, 1) = "pleɪt"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "皿，（金属などの）板，プレート"

        file_name(index_no, 2) = "prate.wav"
        spell(index_no, 2) = "prate"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "preɪt"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "べらべらしゃべる"

        index_no = 106
        ' "cloud" and "crowd" are spelled differently after the cluster, but only the first two
        ' characters are marked, so that difference does not affect the spans.
        file_name(index_no, 1) = "cloud.wav"
        spell(index_no, 1) = "cloud"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        ' Offsets count characters, so the "@" sits at offset 2, just past the 2-character span
        ' that ends after "l".
        phonetic(index_no, 1) = "kl@ʊd"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "雲，曇る"

        ' The spelling span covers "cr" and the phonetic span covers "kr". The letters differ, but
        ' each is two characters long, so both lengths stay 2.
        file_name(index_no, 2) = "crowd.wav"
        spell(index_no, 2) = "crowd"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "kr@ʊd"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "群衆，人込み，群がる"

        index_no = 107
        file_name(index_no, 1) = "clutch.wav"
        spell(index_no, 1) = "clutch"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        ' "clutch" has 6 letters and "klʌʧ" has 4 characters, with "ʧ" counted as one. The two
        ' strings may differ in length as long as each span fits inside its own string, here 0 + 2
        ' ≤ 4.
        phonetic(index_no, 1) = "klʌʧ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "しっかりつかむ，（自動車などの）クラッチ "

        file_name(index_no, 2) = "crutch.wav"
        spell(index_no, 2) = "crutch"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "krʌʧ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "松葉づえ"

        index_no = 108
        ' Pair 108 follows the same pattern as 106 and 107: a "cl"/"cr" spelling contrast marked
        ' as "kl"/"kr" in the phonetic strings.
        file_name(index_no, 1) = "climb.wav"
        spell(index_no, 1) = "climb"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "kl@ɪm"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "よじ登る，登る"

        file_name(index_no, 2) = "crime.wav"
        spell(index_no, 2) = "crime"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "kr@ɪm"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "（法律上の）犯罪"

        index_no = 109
        ' "flute" and "fruit" differ after the cluster as well, but the marked spans, "fl" and
        ' "fr", are the same length in both strings.
        file_name(index_no, 1) = "flute.wav"
        spell(index_no, 1) = "flute"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "fluːt"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "フルート"

        file_name(index_no, 2) = "fruit.wav"
        spell(index_no, 2) = "fruit"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "fruːt"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "果物"

        index_no = 110
        file_name(index_no, 1) = "fly.wav"
        ' "fly" has only three letters, so the span of 2 leaves just "y" unmarked. Start 0 plus
        ' length 2 stays within Len("fly") = 3.
        spell(index_no, 1) = "fly"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        ' "fl@ɪ" is four characters long, so the phonetic span of 2 covers "fl" and leaves "@ɪ"
        ' outside it.
        phonetic(index_no, 1) = "fl@ɪ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "飛ぶ； [昆]ハエ"

        file_name(index_no, 2) = "fry.wav"
        spell(index_no, 2) = "fry"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "fr@ɪ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "油で揚げる，いためる"

        index_no = 111
        ' This pair puts a two-letter spelling span, "sl", against the three-letter "thr" in item
        ' 2. Both start at 0, and both phonetic spans are still 2 characters.
        file_name(index_no, 1) = "slice.wav"
        spell(index_no, 1) = "slice"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "sl@ɪs"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "薄いひと切れ，薄く切る"

        file_name(index_no, 2) = "thrice.wav"
        spell(index_no, 2) = "thrice"
        spell_mark_start(index_no, 2) = 0
        ' The spelling span covers "thr" (3 letters) while the phonetic span covers "θr" (2
        ' characters). The hint follows the phonetic count of 2.
        spell_mark_length(index_no, 2) = 3
        phonetic(index_no, 2) = "θr@ɪs"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "三たび，３倍"

        index_no = 112
        file_name(index_no, 1) = "slash.wav"
        spell(index_no, 1) = "slash"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "slæʃ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "切りつける"

        file_name(index_no, 2) = "thrash.wav"
        ' As with "thrice", the spelling span covers "thr" (3 letters) while the phonetic span
        ' covers "θr" (2 characters). The hint keeps the phonetic count of 2.
        spell(index_no, 2) = "thrash"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 3
        phonetic(index_no, 2) = "θræʃ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "打ちのめす"

        index_no = 113
        ' Pairs 113 and 114 use "#" as the first phonetic character in place of the sound spelled
        ' "g", so the span of 2 covers "#l" or "#r".
        file_name(index_no, 1) = "glass.wav"
        spell(index_no, 1) = "glass"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "#læs"
        phonetic_mark_start(index_no, 1) = 0
        ' Offsets count single characters, so the leading "#" and the following "l" fill the
        ' 2-character span.
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "ガラス，コップ，レンズ"

        file_name(index_no, 2) = "grass.wav"
        spell(index_no, 2) = "grass"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "#ræs"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "草，牧草，芝生"

        index_no = 114
        file_name(index_no, 1) = "gloom.wav"
        spell(index_no, 1) = "gloom"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        ' "#luːm" has five characters, with "ː" counted on its own. The span of 2 from offset 0
        ' covers "#l" and nothing of the vowel.
        phonetic(index_no, 1) = "#luːm"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "暗がり，憂うつ"

        file_name(index_no, 2) = "groom.wav"
        spell(index_no, 2) = "groom"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        ' Item 2 mirrors item 1: "#ruːm" with the same start and length, so only the second marked
        ' character differs between the two words.
        phonetic(index_no, 2) = "#ruːm"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "花婿，馬の世話をする人，（馬などを）手入れする"


        index_no = 115
        ' Pair 115 repeats the "bl"/"br" contrast of pair 104 with another word pair, using the
        ' same start and length values.
        file_name(index_no, 1) = "blaze.wav"
        spell(index_no, 1) = "blaze"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "bleɪz"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "炎，閃光（せんこう），燃え立つ"

        file_name(index_no, 2) = "braze.wav"
        spell(index_no, 2) = "braze"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "breɪz"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "鑞（ろう）づけする（金属を接合する）"


        index_no = 116
        ' "blacken" has 7 letters and "blækn" has 5 characters. Only the front spans must fit, and
        ' 0 + 2 is within both lengths.
        file_name(index_no, 1) = "blacken.wav"
        spell(index_no, 1) = "blacken"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "blækn"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "黒く（暗く）する"

        file_name(index_no, 2) = "bracken.wav"
        spell(index_no, 2) = "bracken"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "brækn"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "[植]ワラビ（の茂み）"

        index_no = 117
        ' Here the first consonant of the cluster changes ("bl" against "pl") while the second
        ' stays the same. The span still covers the whole two-letter cluster in each word.
        file_name(index_no, 1) = "blot.wav"
        spell(index_no, 1) = "blot"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "bl@t"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "（インクなどの）よごれ，しみ "

        file_name(index_no, 2) = "plot.wav"
        spell(index_no, 2) = "plot"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "pl@t"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "陰謀，策略，たくらむ，図面を作る"

        index_no = 118
        ' The "ŋ" in "blæŋk" is one character. It lies outside the 2-character span, so it does
        ' not change any offset.
        file_name(index_no, 1) = "blank.wav"
        spell(index_no, 1) = "blank"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "blæŋk"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "空白の，空白"

        file_name(index_no, 2) = "plank.wav"
        spell(index_no, 2) = "plank"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "plæŋk"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "厚板"

        index_no = 119
        ' "smack" and "snack" differ only in the second letter of the marked span, "sm" against
        ' "sn", in both the spelling and the phonetic string.
        file_name(index_no, 1) = "smack.wav"
        spell(index_no, 1) = "smack"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "smæk"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "（独特の）味，風味"

        file_name(index_no, 2) = "snack.wav"
        spell(index_no, 2) = "snack"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "snæk"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "軽食，軽食をとる"

        index_no = 120
        ' "speɚ" is four characters against five letters in "spare". The marked "sp" sits at
        ' offset 0 in both, so the difference in length does not matter.
        file_name(index_no, 1) = "spare.wav"
        spell(index_no, 1) = "spare"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "speɚ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "倹約する，（時間･金などを）さく，予備"

        ' "stair" and "steɚ" also differ in length after the cluster. Only the first two
        ' characters of each are marked.
        file_name(index_no, 2) = "stair.wav"
        spell(index_no, 2) = "stair"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "steɚ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "階段"


        index_no = 121
        file_name(index_no, 1) = "lisp.wav"
        spell(index_no, 1) = "lisp"
        ' The cluster is word-final here, so the span starts at offset 2 in both strings: "sp" in
        ' "lisp" and "sp" in "lɪsp".
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "lɪsp"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "舌もつれで発音する，舌足らず"

        file_name(index_no, 2) = "list.wav"
        ' "st" sits at offset 2 in both "list" and "lɪst", and 2 + 2 = 4 reaches exactly the end
        ' of each string.
        spell(index_no, 2) = "list"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "lɪst"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "（一覧）表，リスト，列挙する"

        index_no = 122
        ' Item 1 marks the two-sound "sw", while item 2 marks the three-sound "squ"/"skw". Within
        ' this pair the span lengths and hints therefore differ between the two items.
        file_name(index_no, 1) = "swash.wav"
        spell(index_no, 1) = "swash"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "sw@ʃ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "「バシャッ」，水がはねる(こと，音)"

        file_name(index_no, 2) = "squash.wav"
        spell(index_no, 2) = "squash"
        spell_mark_start(index_no, 2) = 0
        ' Both spans are three characters long, "squ" in the spelling and "skw" in the phonetic
        ' string, so the hint for this word switches to three sounds.
        spell_mark_length(index_no, 2) = 3
        phonetic(index_no, 2) = "skw@ʃ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 3

        hint(index_no, 2) = "３つの音を１つの音のように"
        mean(index_no, 2) = "押しつぶす，つぶれる，グシャッ（という音）"

        index_no = 123
        ' Pair 123 follows the layout of pair 122: "sw" with length 2 in item 1 and "squ"/"skw"
        ' with length 3 in item 2.
        file_name(index_no, 1) = "swab.wav"
        spell(index_no, 1) = "swab"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "sw@b"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "（甲板用）モップ，[医] 綿（棒）"

        file_name(index_no, 2) = "squab.wav"
        spell(index_no, 2) = "squab"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 3
        phonetic(index_no, 2) = "skw@b"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 3
        hint(index_no, 2) = "３つの音を１つの音のように"
        mean(index_no, 2) = "(まだ羽毛のない)子バト，ずんぐりした（人）"

        index_no = 124
        file_name(index_no, 1) = "square.wav"
        spell(index_no, 1) = "square"
        spell_mark_start(index_no, 1) = 0
        ' In this pair the three-sound word is item 1 and the two-sound word is item 2, the
        ' reverse of pairs 122 and 123. The longer cluster is therefore not always in item 2.
        spell_mark_length(index_no, 1) = 3
        phonetic(index_no, 1) = "skweɚ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 3
        hint(index_no, 1) = "３つの音を１つの音のように"
        mean(index_no, 1) = "正方形，四角（い物），[数]平方，正方形の，直角の"

        file_name(index_no, 2) = "scare.wav"
        ' "scare" is spelled with "sc" but written "sk" in the phonetic string. Both spans are 2
        ' characters long, unlike item 1 of this pair.
        spell(index_no, 2) = "scare"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "skeɚ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "怖がらせる，おびえる，おびえ"

        index_no = 125
        file_name(index_no, 1) = "squirt.wav"
        ' The spelling span of 3 covers "squ", matching the three phonetic characters "skw".
        spell(index_no, 1) = "squirt"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 3
        ' The phonetic string has six characters, with "ː" counted as one of them, and the span of
        ' 3 covers only "skw".
        phonetic(index_no, 1) = "skwɚːt"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 3
        hint(index_no, 1) = "３つの音を１つの音のように"
        mean(index_no, 1) = "噴出（する）"

        file_name(index_no, 2) = "skirt.wav"
        ' "skirt" pairs the two-sound "sk" with the three-sound cluster of item 1. Its phonetic
        ' string "skɚːt" has five characters, and only the first two are marked.
        spell(index_no, 2) = "skirt"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "skɚːt"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "スカート"

        index_no = 126
        ' The cluster ends the word, so both spans start at 2: "sk" in "task" and "sk" in "tæsk",
        ' each ending exactly at the last character (2 + 2 = 4).
        file_name(index_no, 1) = "task.wav"
        spell(index_no, 1) = "task"
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "tæsk"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "仕事，作業，職務"

        file_name(index_no, 2) = "tax.wav"
        spell(index_no, 2) = "tax"
        spell_mark_start(index_no, 2) = 2
        ' The single letter "x" stands for the two phonetic symbols "ks", so the spelling span is
        ' 1 and the phonetic span is 2. The hint follows the phonetic 2.
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "tæks"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "税，税金，課税する"

        index_no = 127
        file_name(index_no, 1) = "mask.wav"
        spell(index_no, 1) = "mask"
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "mæsk"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "仮面，マスク，仮面でおおう（隠す）"

        ' This entry repeats the split used for "tax". Spelling start 2 with length 1 selects "x"
        ' in "max" (2 + 1 = 3 = Len), while phonetic start 2 with length 2 selects "ks" in "mæks".
        file_name(index_no, 2) = "max.wav"
        spell(index_no, 2) = "max"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "mæks"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "maximum（最大の）の略"

        index_no = 128
        ' Pairs 128 and 129 contrast the first consonant of the cluster, "dr" against "tr", with
        ' identical spans in both items.
        file_name(index_no, 1) = "dry.wav"
        spell(index_no, 1) = "dry"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "dr@ɪ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "乾いた，乾かす"

        file_name(index_no, 2) = "try.wav"
        spell(index_no, 2) = "try"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "tr@ɪ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "やってみる，試みる，試み"

        index_no = 129
        ' "drɪp" and "trɪp" differ only in their first character, which lies inside the
        ' 2-character span, so the mark includes the contrast.
        file_name(index_no, 1) = "drip.wav"
        spell(index_no, 1) = "drip"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "drɪp"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "２つの音を１つの音のように"
        mean(index_no, 1) = "したたる，しずく"

        file_name(index_no, 2) = "trip.wav"
        spell(index_no, 2) = "trip"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "trɪp"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "２つの音を１つの音のように"
        mean(index_no, 2) = "旅行"

        index_no = 130
        file_name(index_no, 1) = "spring.wav"
        spell(index_no, 1) = "spring"
        spell_mark_start(index_no, 1) = 0
        ' Both words of this pair mark three-consonant clusters, so both span lengths and both
        ' hints use three.
        spell_mark_length(index_no, 1) = 3
        phonetic(index_no, 1) = "sprɪŋ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 3
        hint(index_no, 1) = "３つの音を１つの音のように"
        mean(index_no, 1) = "春； ばね，はねる，泉"

        file_name(index_no, 2) = "string.wav"
        spell(index_no, 2) = "string"
        ' "str" in "string" and "str" in "strɪŋ" both take 3 characters from offset 0, the same
        ' layout as "spr" in item 1.
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 3
        phonetic(index_no, 2) = "strɪŋ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 3
        hint(index_no, 2) = "３つの音を１つの音のように"
        mean(index_no, 2) = "ひも，糸，（楽器の）弦"

        index_no = 131
        ' Pair 131 is the last pair this method sets. It uses the same three-sound "spr"/"str"
        ' contrast as pair 130.
        file_name(index_no, 1) = "spray.wav"
        spell(index_no, 1) = "spray"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 3
        phonetic(index_no, 1) = "spreɪ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 3
        hint(index_no, 1) = "３つの音を１つの音のように"
        mean(index_no, 1) = "しぶき，水煙，スプレー，スプレーを吹きかける"

        file_name(index_no, 2) = "stray.wav"
        spell(index_no, 2) = "stray"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 3
        phonetic(index_no, 2) = "streɪ"
        ' "streɪ" has six characters because "eɪ" counts as two. The span of 3 covers only "str".
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 3
        hint(index_no, 2) = "３つの音を１つの音のように"
        ' After this line, pairs 104 to 131 hold both items. Nothing here resets index_no, so it
        ' is left at 131 when the method returns.
        mean(index_no, 2) = "はぐれる，離れる"

    End Sub

End Class
