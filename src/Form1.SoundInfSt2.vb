Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills rows 31 to 62 only; other rows keep whatever they held. Before this runs, all nine
    ''' arrays must already be allocated with a first bound of at least 62 and a second bound of at
    ''' least 2. An array still Nothing throws NullReferenceException on its first assignment, and a
    ''' smaller bound throws IndexOutOfRangeException.
    ''' </summary>
    Public Sub set_sound_inf_st2()
        ' index_no is a form field, not a local, so after this method returns it holds 62, and any
        ' code reading it later sees that value. Each block sets index_no before its fields. A new
        ' block that skips this step writes over the row above it.
        index_no = 31
        ' In every row the file name is the spelling plus ".wav". Change both together, or the
        ' sound played will not match the word shown.
        file_name(index_no, 1) = "vest.wav"
        spell(index_no, 1) = "vest"
        ' The marks are zero-based offsets into spell. Start 0 with length 1 covers the "v" alone,
        ' the one letter that "vest" and "best" do not share, and the rest of the word stays
        ' plain.
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        ' Here the phonetic string matches the spelling, so both starts are 0. In every row from
        ' 31 to 58, the two phonetic strings of a pair differ in exactly one character, and the
        ' phonetic marks of both columns point at that character. A new pair in that range should
        ' keep this pattern.
        phonetic(index_no, 1) = "vest"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        ' The hint follows the sound in the column, not the row. All v words share one hint, all b
        ' words share another, and each later group does the same, so a new pair copies the hints
        ' of its group. Rows whose second word has no highlighted letter leave that hint empty.
        hint(index_no, 1) = "下唇と前歯を接触"
        ' mean carries no offsets, so its text can be reworded without moving any mark.
        mean(index_no, 1) = "チョッキ，ベスト"
        ' Column 2 is filled by the same nine assignments as column 1. None of them reads another
        ' array, so their order within a row does not matter. Only index_no has to be set before
        ' them.
        file_name(index_no, 2) = "best.wav"
        spell(index_no, 2) = "best"
        spell_mark_start(index_no, 2) = 0
        ' Every marked word in this method uses a length of 1, a single character, even where the
        ' spelling uses two letters for the sound, as "wh" does in row 60. Only column 2 of rows
        ' 59 to 62 uses 0.
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "best"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        ' This hint text for the b words appears again, word for word, for the m words in column 1
        ' of rows 49 to 54. Rewording it means changing both groups if they are to stay alike.
        hint(index_no, 2) = "上唇と下唇を接触"
        mean(index_no, 2) = "good / well の最上級，最上"

        ' Row numbers run from 31 to 62, and each is used exactly once. Nothing checks for
        ' repeats, so reusing a number already set here replaces that row without warning.
        index_no = 32
        file_name(index_no, 1) = "vase.wav"
        spell(index_no, 1) = "vase"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        ' In "veɪs" the vowel takes two chars where the spelling has the single "a". The v comes
        ' before them at 0, so the start is unaffected.
        phonetic(index_no, 1) = "veɪs"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "つぼ，花びん"
        file_name(index_no, 2) = "base.wav"
        spell(index_no, 2) = "base"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "beɪs"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "上唇と下唇を接触"
        mean(index_no, 2) = "基部，土台，底，基礎を置く"

        index_no = 33
        file_name(index_no, 1) = "vote.wav"
        ' The spellings "vote" and "boat" differ at indexes 0, 2 and 3, yet only index 0 is
        ' marked. The marks follow the one sound that differs, and the phonetic strings "voʊt" and
        ' "boʊt" show that difference at 0 alone.
        spell(index_no, 1) = "vote"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "voʊt"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "投票，投票をする"
        file_name(index_no, 2) = "boat.wav"
        spell(index_no, 2) = "boat"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "boʊt"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "上唇と下唇を接触"
        mean(index_no, 2) = "ボート，船舶"

        index_no = 34
        file_name(index_no, 1) = "very.wav"
        spell(index_no, 1) = "very"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "veri"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "非常に，大いに"
        file_name(index_no, 2) = "berry.wav"
        ' "berry" is one letter longer than "very", while "beri" and "veri" have the same length.
        ' A mark at 0 does not depend on what follows it, so words of unequal length need no
        ' change to the starts.
        spell(index_no, 2) = "berry"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "beri"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "上唇と下唇を接触"
        mean(index_no, 2) = "[植]ベリー，イチゴ等の果実"

        ' Rows 31 to 40 pair v with b. In most of them the sound is the first letter, but in this
        ' row and in rows 37 and 40 it comes later, so the start is not 0.
        index_no = 35
        file_name(index_no, 1) = "live.wav"
        spell(index_no, 1) = "live"
        ' The v is the third character in both "live" and "lɪv", so spelling and phonetic starts
        ' are both 2.
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "lɪv"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "住む，生きる"
        file_name(index_no, 2) = "lib.wav"
        spell(index_no, 2) = "lib"
        ' In "lib" the b is also at 2 (l, i, b), matching "lɪb". Both columns of this row
        ' therefore keep the same starts as "live".
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "lɪb"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "上唇と下唇を接触"
        mean(index_no, 2) = "解放運動（LIBERATION の短縮形）"

        index_no = 36
        file_name(index_no, 1) = "van.wav"
        spell(index_no, 1) = "van"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "væn"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "バン，屋根のあるトラック "
        file_name(index_no, 2) = "ban.wav"
        spell(index_no, 2) = "ban"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "bæn"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "上唇と下唇を接触"
        mean(index_no, 2) = "禁止，禁止令，禁止する"

        index_no = 37
        file_name(index_no, 1) = "curve.wav"
        spell(index_no, 1) = "curve"
        ' In "curve" the v is at 3, after c, u and r, and the final e is not marked. The same
        ' start of 3 holds for "curb" in column 2.
        spell_mark_start(index_no, 1) = 3
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "kɚːv"
        ' Offsets count UTF-16 chars, and the length mark ː is a char of its own. In "kɚːv" that
        ' puts the v at 3, the same index it has in "curve". Every phonetic symbol used in this
        ' method is a single char, so no symbol takes two positions.
        phonetic_mark_start(index_no, 1) = 3
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "曲線，カーブ，曲げる"
        file_name(index_no, 2) = "curb.wav"
        spell(index_no, 2) = "curb"
        spell_mark_start(index_no, 2) = 3
        spell_mark_length(index_no, 2) = 1
        ' "kɚːb" has the same layout as "kɚːv", including the separate length-mark char, so its b
        ' is also at 3.
        phonetic(index_no, 2) = "kɚːb"
        phonetic_mark_start(index_no, 2) = 3
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "上唇と下唇を接触"
        mean(index_no, 2) = "（歩道の）縁石，（馬の）止め綱，拘束(する)"

        index_no = 38
        file_name(index_no, 1) = "vat.wav"
        spell(index_no, 1) = "vat"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "væt"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "大おけ，大たる，大おけに入れる"
        file_name(index_no, 2) = "bat.wav"
        spell(index_no, 2) = "bat"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "bæt"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "上唇と下唇を接触"
        mean(index_no, 2) = "バット，こん棒，（バットで)打つ； コウモリ"

        index_no = 39
        file_name(index_no, 1) = "vet.wav"
        spell(index_no, 1) = "vet"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "vet"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "獣医，（動物を）診療する"
        file_name(index_no, 2) = "bet.wav"
        spell(index_no, 2) = "bet"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "bet"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "上唇と下唇を接触"
        mean(index_no, 2) = "賭ける，賭け（金）"

        index_no = 40
        file_name(index_no, 1) = "dove.wav"
        spell(index_no, 1) = "dove"
        ' In "dove" the d is at 0, the o at 1 and the v at 2. The silent final e gets no mark.
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "dʌv"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "[鳥]ハト"
        file_name(index_no, 2) = "dub.wav"
        spell(index_no, 2) = "dub"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        ' "dʌb" mirrors "dʌv" with its b at 2, and "dub" spells the b at 2 too, so all four starts
        ' in this row are 2.
        phonetic(index_no, 2) = "dʌb"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "上唇と下唇を接触"
        mean(index_no, 2) = "追加録音（アフレコ）をする，再録音する"

        ' Rows 41 to 48 pair f with h, and the sound is the first character in every word.
        index_no = 41
        ' Row 41 starts the f group. The f words reuse the exact hint text of the v words in rows
        ' 31 to 40, so both groups show the same hint.
        file_name(index_no, 1) = "fat.wav"
        spell(index_no, 1) = "fat"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "fæt"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "太った，脂肪"
        file_name(index_no, 2) = "hat.wav"
        spell(index_no, 2) = "hat"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "hæt"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        ' This hint text for h first appears here. It is used for the h words in column 2 of rows
        ' 41 to 48, and again in column 2 of rows 55 to 58.
        hint(index_no, 2) = "喉から発声"
        mean(index_no, 2) = "（縁のある）帽子"

        index_no = 42
        file_name(index_no, 1) = "fit.wav"
        spell(index_no, 1) = "fit"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "fɪt"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "適当な，ぴったり合う"
        file_name(index_no, 2) = "hit.wav"
        spell(index_no, 2) = "hit"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "hɪt"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "喉から発声"
        mean(index_no, 2) = "打つ，命中する"

        index_no = 43
        file_name(index_no, 1) = "few.wav"
        spell(index_no, 1) = "few"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        ' "fjuː" is four chars against three in "few", because j and the length mark each count as
        ' one. With the mark at 0, the extra length shifts nothing.
        phonetic(index_no, 1) = "fjuː"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "ほとんどない，（a few ）少しはある"
        file_name(index_no, 2) = "hue.wav"
        spell(index_no, 2) = "hue"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "hjuː"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "喉から発声"
        mean(index_no, 2) = "色，色合い，特色"

        index_no = 44
        file_name(index_no, 1) = "fear.wav"
        spell(index_no, 1) = "fear"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        ' "fɪɚ" is shorter than "fear". As with the other first-letter marks, only index 0 is
        ' highlighted, so the lengths of the two strings do not matter.
        phonetic(index_no, 1) = "fɪɚ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "恐れ，恐怖，不安，恐れる"
        file_name(index_no, 2) = "hear.wav"
        spell(index_no, 2) = "hear"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "hɪɚ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "喉から発声"
        mean(index_no, 2) = "聞こえる"

        index_no = 45
        file_name(index_no, 1) = "funny.wav"
        spell(index_no, 1) = "funny"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        ' The spellings "funny" and "honey" differ at several places, but "fʌni" and "hʌni" differ
        ' only at 0, so a single mark at 0 still covers the contrast.
        phonetic(index_no, 1) = "fʌni"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "おかしい，こっけいな"
        file_name(index_no, 2) = "honey.wav"
        spell(index_no, 2) = "honey"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "hʌni"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "喉から発声"
        mean(index_no, 2) = "はちみつ，かわいい人"

        index_no = 46
        file_name(index_no, 1) = "force.wav"
        spell(index_no, 1) = "force"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "fɔɚs"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "力，強さ，軍隊，強制する"
        file_name(index_no, 2) = "horse.wav"
        spell(index_no, 2) = "horse"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        ' "hɔɚs" matches "fɔɚs" except at 0, while the spellings "force" and "horse" also differ
        ' at 3. Only the shared first-letter contrast is marked.
        phonetic(index_no, 2) = "hɔɚs"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "喉から発声"
        mean(index_no, 2) = "馬"

        index_no = 47
        file_name(index_no, 1) = "fair.wav"
        spell(index_no, 1) = "fair"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "feɚ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "公正な，公平な； 品評会，定期市"
        file_name(index_no, 2) = "hair.wav"
        spell(index_no, 2) = "hair"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "heɚ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "喉から発声"
        mean(index_no, 2) = "毛，髪"

        index_no = 48
        file_name(index_no, 1) = "feel.wav"
        spell(index_no, 1) = "feel"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "fiːl"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "下唇と前歯を接触"
        mean(index_no, 1) = "触れる，感じる"
        file_name(index_no, 2) = "heel.wav"
        spell(index_no, 2) = "heel"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "hiːl"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "喉から発声"
        mean(index_no, 2) = "かかと"

        ' Rows 49 to 54 pair m with n. The sound is final in "lime", "warm" and "gum" but initial
        ' in "moon", "map" and "met", so the starts change from row to row.
        index_no = 49
        file_name(index_no, 1) = "lime.wav"
        spell(index_no, 1) = "lime"
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "l@ɪm"
        ' The phonetic offset is counted in the phonetic string, not in the spelling. In "l@ɪm"
        ' the m sits at 3, while in "lime" it sits at 2, so the two starts differ for the same
        ' sound. When either string is edited, keep each start in step with its own string.
        phonetic_mark_start(index_no, 1) = 3
        phonetic_mark_length(index_no, 1) = 1
        ' The m words take the same hint text as the b words in column 2 of rows 31 to 40.
        hint(index_no, 1) = "上唇と下唇を接触"
        mean(index_no, 1) = "石灰； [植]ライム"
        file_name(index_no, 2) = "line.wav"
        spell(index_no, 2) = "line"
        ' "line" follows "lime" exactly: spelling start 2, and phonetic start 3 in "l@ɪn". Each
        ' start counts chars in its own string.
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "l@ɪn"
        phonetic_mark_start(index_no, 2) = 3
        phonetic_mark_length(index_no, 2) = 1
        ' The n hint text first appears here and is used only in column 2 of rows 49 to 54.
        hint(index_no, 2) = "舌先を口内の上部に接触"
        mean(index_no, 2) = "線，（細くて強い）綱，列，行，道筋"

        index_no = 50
        file_name(index_no, 1) = "moon.wav"
        spell(index_no, 1) = "moon"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "muːn"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "上唇と下唇を接触"
        mean(index_no, 1) = "月，衛星"
        file_name(index_no, 2) = "noon.wav"
        spell(index_no, 2) = "noon"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "nuːn"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "舌先を口内の上部に接触"
        mean(index_no, 2) = "正午，真昼"

        index_no = 51
        file_name(index_no, 1) = "warm.wav"
        spell(index_no, 1) = "warm"
        ' In "warm" the m sits at 3, after w, a and r. In "wɔɚm" the symbols ɔ and ɚ fill
        ' positions 1 and 2, so the m is at 3 in both strings, unlike row 49.
        spell_mark_start(index_no, 1) = 3
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "wɔɚm"
        phonetic_mark_start(index_no, 1) = 3
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "上唇と下唇を接触"
        mean(index_no, 1) = "暖かい，やや暑い，温める"
        file_name(index_no, 2) = "warn.wav"
        spell(index_no, 2) = "warn"
        ' "warn" and "wɔɚn" repeat the layout of row 51 column 1, with the n at 3 in each string.
        spell_mark_start(index_no, 2) = 3
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "wɔɚn"
        phonetic_mark_start(index_no, 2) = 3
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "舌先を口内の上部に接触"
        mean(index_no, 2) = "警告する"

        index_no = 52
        file_name(index_no, 1) = "map.wav"
        spell(index_no, 1) = "map"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "mæp"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "上唇と下唇を接触"
        mean(index_no, 1) = "地図，天体図，図解，地図を作る"
        file_name(index_no, 2) = "nap.wav"
        spell(index_no, 2) = "nap"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "næp"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "舌先を口内の上部に接触"
        mean(index_no, 2) = "うたた寝する，昼寝，居眠り"

        index_no = 53
        file_name(index_no, 1) = "met.wav"
        spell(index_no, 1) = "met"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "met"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "上唇と下唇を接触"
        mean(index_no, 1) = "meet（会う） の過去形･過去分詞"
        file_name(index_no, 2) = "net.wav"
        spell(index_no, 2) = "net"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "net"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "舌先を口内の上部に接触"
        mean(index_no, 2) = "網，ネット； 掛け値のない，正味の"

        index_no = 54
        file_name(index_no, 1) = "gum.wav"
        spell(index_no, 1) = "gum"
        ' In "gum" the m is at 2, after g and u.
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "#ʌm"
        ' Here the m is at 2 in both "gum" and "#ʌm", because the two strings have the same length
        ' up to it.
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "上唇と下唇を接触"
        mean(index_no, 1) = "ゴム質，チューインガム； 歯茎"
        file_name(index_no, 2) = "gun.wav"
        spell(index_no, 2) = "gun"
        ' "gun" and "#ʌn" keep the n at 2, as column 1 of this row does for its m.
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "#ʌn"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "舌先を口内の上部に接触"
        mean(index_no, 2) = "銃，ピストル，大砲"


        ' Rows 55 to 58 pair w with h, and both words are marked at 0.
        index_no = 55
        ' Row 55 starts the w group. Every word in column 1 of rows 55 to 62 carries the same hint
        ' text, so a change to it must be made in all eight rows.
        file_name(index_no, 1) = "wood.wav"
        spell(index_no, 1) = "wood"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "wʊd"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "唇を突き出す"
        mean(index_no, 1) = "材木，木材，森"
        file_name(index_no, 2) = "hood.wav"
        spell(index_no, 2) = "hood"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "hʊd"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "喉から発声"
        mean(index_no, 2) = "フード，ずきん，フードでおおう"

        index_no = 56
        file_name(index_no, 1) = "wealth.wav"
        spell(index_no, 1) = "wealth"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        ' "welθ" is four chars against six in "wealth", since "ea" and "th" each map to one
        ' symbol. The mark at 0 is unaffected.
        phonetic(index_no, 1) = "welθ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "唇を突き出す"
        mean(index_no, 1) = "富，財産，富裕，豊富"
        file_name(index_no, 2) = "health.wav"
        spell(index_no, 2) = "health"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "helθ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "喉から発声"
        mean(index_no, 2) = "健康，健全"

        index_no = 57
        file_name(index_no, 1) = "wide.wav"
        spell(index_no, 1) = "wide"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        ' The @ in "w@ɪd" counts as one char like any other symbol. It comes after the marked w,
        ' so the start stays 0.
        phonetic(index_no, 1) = "w@ɪd"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "唇を突き出す"
        mean(index_no, 1) = "幅の広い，（面積が）広い，広く"
        file_name(index_no, 2) = "hide.wav"
        spell(index_no, 2) = "hide"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "h@ɪd"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "喉から発声"
        mean(index_no, 2) = "隠す，隠れる"

        index_no = 58
        file_name(index_no, 1) = "wait.wav"
        spell(index_no, 1) = "wait"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "weɪt"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "唇を突き出す"
        mean(index_no, 1) = "待つ"
        file_name(index_no, 2) = "hate.wav"
        spell(index_no, 2) = "hate"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "heɪt"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "喉から発声"
        mean(index_no, 2) = "憎む，ひどく嫌う"

        ' Rows 59 to 62 pair a w word with a word that sounds like it without the w. Only column 1
        ' carries a mark and a hint.
        index_no = 59
        ' In rows 59 to 62, column 1 is marked just as in rows 55 to 58: the w at 0, with length
        ' 1, in both strings.
        file_name(index_no, 1) = "wax.wav"
        spell(index_no, 1) = "wax"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "wæks"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "唇を突き出す"
        mean(index_no, 1) = "ろう，ワックス，ろう（ワックス）を塗る"
        ' The file name still follows the spelling rule, even though this word has no marked
        ' letter.
        file_name(index_no, 2) = "ax.wav"
        spell(index_no, 2) = "ax"
        spell_mark_start(index_no, 2) = 0
        ' A length of 0 highlights nothing. In rows 59 to 62 the second word has no letter that
        ' answers to the w of its partner, so both of its marks are 0 and its hint is empty.
        spell_mark_length(index_no, 2) = 0
        ' "æks" is "wæks" without its first char. In each of rows 59 to 62, the column-2 phonetic
        ' string is the column-1 phonetic string with the leading w removed.
        phonetic(index_no, 2) = "æks"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 0
        hint(index_no, 2) = ""
        mean(index_no, 2) = "おの，まさかり"

        index_no = 60
        file_name(index_no, 1) = "wheel.wav"
        spell(index_no, 1) = "wheel"
        ' "wheel" spells its first sound with two letters, but a length of 1 marks only the w. The
        ' h at 1 stays plain, while "wiːl" has the single w at 0.
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "wiːl"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "唇を突き出す"
        mean(index_no, 1) = "車輪，ホイール，回転させる"
        file_name(index_no, 2) = "eel.wav"
        spell(index_no, 2) = "eel"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 0
        phonetic(index_no, 2) = "iːl"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 0
        hint(index_no, 2) = ""
        mean(index_no, 2) = "ウナギ"

        index_no = 61
        file_name(index_no, 1) = "wall.wav"
        spell(index_no, 1) = "wall"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "wɔːl"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "唇を突き出す"
        mean(index_no, 1) = "壁，塀，壁（塀）で囲う"
        file_name(index_no, 2) = "all.wav"
        spell(index_no, 2) = "all"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 0
        ' "ɔːl" drops the w of "wɔːl", and "all" is likewise "wall" without its first letter, so
        ' nothing is left to mark.
        phonetic(index_no, 2) = "ɔːl"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 0
        hint(index_no, 2) = ""
        mean(index_no, 2) = "すべての，あらゆる，全部，全く"

        ' This row repeats the column-1 data and "wait.wav" from row 58. One sound file can serve
        ' several rows, each with a different partner. The two rows are separate entries, so
        ' editing one leaves the other unchanged.
        index_no = 62
        file_name(index_no, 1) = "wait.wav"
        spell(index_no, 1) = "wait"
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "weɪt"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "唇を突き出す"
        mean(index_no, 1) = "待つ"
        ' "eight" has five letters but "eɪt" only three chars. The phonetic string still equals
        ' "weɪt" without the w, which keeps the pattern of rows 59 to 62.
        file_name(index_no, 2) = "eight.wav"
        spell(index_no, 2) = "eight"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 0
        phonetic(index_no, 2) = "eɪt"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 0
        hint(index_no, 2) = ""
        ' mean holds a digit here rather than words. Because mean carries no offsets, any text
        ' fits.
        mean(index_no, 2) = "８"

    End Sub

End Class
