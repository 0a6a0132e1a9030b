Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '母音の使い方
    Sub set_sound_inf_st4()

        ' This method fills entries 132 to 157 only, one vowel-contrast pair per entry. Every
        ' other index is left as it was. The arrays must already be sized to at least (157, 2)
        ' before it runs. Each entry must be set before its writes, because a missing assignment
        ' would overwrite the previous pair.
        index_no = 132
        ' Slot 1 and slot 2 are the two words to compare. All nine arrays must be filled for both
        ' slots, because an unset slot stays Nothing or 0.
        file_name(index_no, 1) = "man.wav"

        ' spell is the word text the highlight is cut from. The highlight is the substring that
        ' starts at spell_mark_start and runs for spell_mark_length characters, so "man" with
        ' start 1 and length 1 gives "a".
        spell(index_no, 1) = "man"
        ' Offsets count from 0, as entry 133 shows by marking the first letter of "and" with 0.
        ' Here 1 is the second character of "man".
        spell_mark_start(index_no, 1) = 1
        ' Every mark length in this method is 1, so each highlight covers exactly one character. A
        ' vowel spelled with two letters would need its start and length changed together.
        spell_mark_length(index_no, 1) = 1

        ' The offsets below index this phonetic string, not the spelling. Here "mæn" at 1 marks
        ' "æ".
        phonetic(index_no, 1) = "mæn"
        ' In every entry here the phonetic start equals the spelling start. The two are still
        ' stored apart, so a word whose vowel sits at different offsets in its two strings needs
        ' each set on its own.
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        ' Every hint in this method is the same label padded with full-width spaces. The text
        ' alone never tells the two words apart, so the contrast is carried by the highlight and
        ' mouth_image.
        hint(index_no, 1) = "口形：　　　　　　　　　　"

        ' The image follows the vowel that is marked in this slot, not the slot number.
        mouth_image(index_no, 1) = "a.bmp"
        ' mean has no offsets tied to it. Its length varies freely, from the single character "男"
        ' here to long lists of senses in later entries.
        mean(index_no, 1) = "男"

        ' In every slot here file_name is the spelling followed by ".wav". Renaming a word means
        ' changing both values, or the audio and text stop matching.
        file_name(index_no, 2) = "men.wav"
        spell(index_no, 2) = "men"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        ' For the "e" words the phonetic string is the same as the spelling, letter for letter. It
        ' is still assigned separately, and both marks still point at offset 1.
        phonetic(index_no, 2) = "men"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        ' Both slots carry the same hint, so mouth_image ("a.bmp" against "e.bmp") is the only
        ' per-slot difference besides the word data itself.
        mouth_image(index_no, 2) = "e.bmp"
        ' This meaning names the word in slot 1 of the same entry, so the two slots' Japanese text
        ' refers across the pair.
        mean(index_no, 2) = "man（男）の複数形"

        '母音の使い方
        index_no = 133
        ' Entries 132 to 135 contrast "æ" in slot 1 with "e" in slot 2, using a.bmp and e.bmp.
        file_name(index_no, 1) = "and.wav"

        spell(index_no, 1) = "and"
        ' Offset 0 is valid here because the vowel is the first character of both "and" and "ænd".
        spell_mark_start(index_no, 1) = 0
        ' With start 0 and length 1 the highlight is "a", the first character of "and".
        spell_mark_length(index_no, 1) = 1

        phonetic(index_no, 1) = "ænd"
        ' The phonetic mark also starts at 0, so both highlights begin on the first character of
        ' their strings.
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "a.bmp"
        mean(index_no, 1) = "および，そして"

        file_name(index_no, 2) = "end.wav"
        spell(index_no, 2) = "end"

        ' "end" keeps the vowel at offset 0 as well, so both slots of this entry highlight their
        ' first character.
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "end"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "e.bmp"
        mean(index_no, 2) = "終わり，最後"


        '母音の使い方
        index_no = 134
        ' "tan" has the same three-letter shape as "man", with the vowel in the middle at offset 1
        ' in both the spelling and "tæn".
        file_name(index_no, 1) = "tan.wav"

        spell(index_no, 1) = "tan"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        phonetic(index_no, 1) = "tæn"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "a.bmp"
        ' A meaning may list several senses joined by the full-width comma "，" and parentheses. It
        ' is kept as one string, and nothing here splits it.
        mean(index_no, 1) = "（皮を）なめす，日に焼けさせる，日焼け"

        file_name(index_no, 2) = "ten.wav"
        spell(index_no, 2) = "ten"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "ten"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "e.bmp"
        ' The number in this meaning is written with full-width digits "１０" and stored as plain
        ' text, like every other meaning.
        mean(index_no, 2) = "１０"

        '母音の使い方
        index_no = 135
        ' "sand" and "sænd" both have four characters, so offset 1 lands on the vowel in each,
        ' ahead of the "nd" they share.
        file_name(index_no, 1) = "sand.wav"

        spell(index_no, 1) = "sand"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        phonetic(index_no, 1) = "sænd"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "a.bmp"
        mean(index_no, 1) = "砂，砂（をまく，を混ぜる，でみがく，に埋める）"

        file_name(index_no, 2) = "send.wav"
        spell(index_no, 2) = "send"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        ' "send" follows the same layout as "sand", so slots 1 and 2 differ only in the character
        ' at offset 1 and the mouth image.
        phonetic(index_no, 2) = "send"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "e.bmp"
        mean(index_no, 2) = "送る"

        '母音の使い方
        index_no = 136
        ' Entries 136 to 139 contrast "æ" in slot 1 with the "@" form in slot 2, using a.bmp and
        ' o.bmp.
        file_name(index_no, 1) = "map.wav"

        spell(index_no, 1) = "map"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        phonetic(index_no, 1) = "mæp"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "a.bmp"
        mean(index_no, 1) = "地図，天体図，図解，地図を作る"

        ' "mop" is spelled with "o" while its phonetic string uses "@". The same offset therefore
        ' highlights a different character in each string.
        file_name(index_no, 2) = "mop.wav"
        spell(index_no, 2) = "mop"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        ' "@" is a single character in the stored string, so offset 1 marks it just as it marks
        ' "æ" in "mæp". Replacing it with a multi-character sequence would shift every offset that
        ' follows it.
        phonetic(index_no, 2) = "m@p"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "モップ，モップでふく"

        '母音の使い方
        index_no = 137
        file_name(index_no, 1) = "hat.wav"

        spell(index_no, 1) = "hat"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        ' "hæt" has the same length as "hat", so a single offset of 1 serves both highlights.
        phonetic(index_no, 1) = "hæt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "a.bmp"
        mean(index_no, 1) = "（縁のある）帽子"

        file_name(index_no, 2) = "hot.wav"
        spell(index_no, 2) = "hot"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "h@t"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "熱い，暑い，辛い"

        '母音の使い方
        index_no = 138
        ' "sack" has four letters but "sæk" only three, because "ck" appears as a single "k". The
        ' vowel at offset 1 comes before that difference, so one offset still works for both
        ' strings.
        file_name(index_no, 1) = "sack.wav"

        spell(index_no, 1) = "sack"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        phonetic(index_no, 1) = "sæk"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "a.bmp"
        mean(index_no, 1) = "大袋，袋，袋に入れる"

        file_name(index_no, 2) = "sock.wav"
        spell(index_no, 2) = "sock"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        ' "s@k" is one character shorter than "sock" for the same reason as "sæk", and the marked
        ' vowel again comes before the point where the lengths part.
        phonetic(index_no, 2) = "s@k"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "靴下，ソックス"

        '母音の使い方
        index_no = 139
        file_name(index_no, 1) = "black.wav"

        spell(index_no, 1) = "black"
        ' The two-letter onset "bl" pushes the vowel to offset 2 in both the spelling and the
        ' phonetic string.
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 1

        phonetic(index_no, 1) = "blæk"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "a.bmp"
        ' This meaning uses "黒くする（なる）" to give two related verb senses in one string.
        mean(index_no, 1) = "黒い，黒くする（なる） "

        file_name(index_no, 2) = "block.wav"
        spell(index_no, 2) = "block"

        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1

        ' "bl@k" keeps the two-letter onset of "block", so its mark also starts at 2.
        phonetic(index_no, 2) = "bl@k"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "かたまり，ブロック，ふさぐ，妨げる"

        '母音の使い方
        index_no = 140
        ' Entries 140 to 143 contrast "ʌ" in slot 1 with "æ" in slot 2, using u.bmp and a.bmp.
        file_name(index_no, 1) = "drug.wav"

        spell(index_no, 1) = "drug"
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 1

        ' "#" counts as one character, so "drʌ#" has four positions, the same as "drug". Offset 2
        ' lands on "ʌ".
        phonetic(index_no, 1) = "drʌ#"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        ' Image and vowel go together the same way throughout this method. Every "ʌ" slot uses
        ' u.bmp, "æ" uses a.bmp, "e" uses e.bmp, "@" uses o.bmp and "ɪ" uses i.bmp.
        mouth_image(index_no, 1) = "u.bmp"
        mean(index_no, 1) = "麻薬，薬"


        ' The pair order is not fixed by vowel. This entry puts the "ʌ" word in slot 1 and the "æ"
        ' word in slot 2, the reverse of entries 132 to 139. Code must not assume which vowel sits
        ' in slot 1.
        file_name(index_no, 2) = "drag.wav"
        spell(index_no, 2) = "drag"

        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1

        ' "dræ#" has the same four positions as "drʌ#", so both slots mark offset 2 and differ
        ' only in the marked character.
        phonetic(index_no, 2) = "dræ#"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "a.bmp"
        mean(index_no, 2) = "引く，引きずる"

        '母音の使い方
        index_no = 141
        file_name(index_no, 1) = "much.wav"

        spell(index_no, 1) = "much"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        ' "ʧ" is one character, so "mʌʧ" is three characters long while "much" is four. The
        ' offsets still agree because both vowels sit before the point where the lengths differ.
        phonetic(index_no, 1) = "mʌʧ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "u.bmp"
        mean(index_no, 1) = "多量の，多額の，たくさんの，多量，大いに"

        ' "match" has five letters and "mæʧ" only three. The vowel at offset 1 comes before the
        ' "tch"/"ʧ" difference, so the two offsets still agree.
        file_name(index_no, 2) = "match.wav"
        spell(index_no, 2) = "match"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "mæʧ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "a.bmp"
        ' This is the longest meaning in the method. It joins two unrelated senses in one string,
        ' divided by "；".
        mean(index_no, 2) = "（通例２人／組で行う)試合，対の片方，つり合う； （火をつける）マッチ"

        '母音の使い方
        index_no = 142
        ' "run" and "ran" differ only in the marked vowel. The meaning of "ran" names "run", which
        ' links slot 2 back to slot 1.
        file_name(index_no, 1) = "run.wav"

        spell(index_no, 1) = "run"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        phonetic(index_no, 1) = "rʌn"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "u.bmp"
        mean(index_no, 1) = "走る，逃げる"

        file_name(index_no, 2) = "ran.wav"
        spell(index_no, 2) = "ran"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "ræn"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "a.bmp"
        mean(index_no, 2) = "run（走る）の過去形"

        '母音の使い方
        index_no = 143
        file_name(index_no, 1) = "hut.wav"

        spell(index_no, 1) = "hut"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        ' The "hʌt" values here are written again as slot 1 of entry 153.
        phonetic(index_no, 1) = "hʌt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "u.bmp"
        mean(index_no, 1) = "小屋，仮兵舎"

        ' This repeats the "hat" data from entry 137 as separate values. Changing one entry does
        ' not change the other.
        file_name(index_no, 2) = "hat.wav"
        spell(index_no, 2) = "hat"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "hæt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "a.bmp"
        mean(index_no, 2) = "（縁のある）帽子"

        '母音の使い方
        index_no = 144
        ' Entries 144 to 147 contrast "e" in slot 1 with "ɪ" in slot 2. They are the only entries
        ' in this method that use i.bmp.
        file_name(index_no, 1) = "pen.wav"

        spell(index_no, 1) = "pen"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        phonetic(index_no, 1) = "pen"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "e.bmp"
        mean(index_no, 1) = "ペン"

        file_name(index_no, 2) = "pin.wav"
        spell(index_no, 2) = "pin"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        ' "pin" is spelled with "i" but its phonetic string uses "ɪ". The same offset 1 picks a
        ' different character in each string.
        phonetic(index_no, 2) = "pɪn"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "i.bmp"
        mean(index_no, 2) = "ピン，留め針"

        '母音の使い方
        index_no = 145
        file_name(index_no, 1) = "beg.wav"

        spell(index_no, 1) = "beg"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        ' "be#" uses the same "#" character as "drʌ#" in entry 140. It stays one position long, so
        ' the vowel is still at offset 1.
        phonetic(index_no, 1) = "be#"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "e.bmp"
        mean(index_no, 1) = "請う，求める，懇願する"

        file_name(index_no, 2) = "big.wav"
        spell(index_no, 2) = "big"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        ' "bɪ#" differs from "be#" only at offset 1, the character the highlight covers.
        phonetic(index_no, 2) = "bɪ#"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "i.bmp"
        mean(index_no, 2) = "大きい "

        '母音の使い方
        index_no = 146
        ' "mess" has four letters but "mes" only three, since the doubled "ss" is a single "s" in
        ' the phonetic string. The vowel at offset 1 comes before that difference.
        file_name(index_no, 1) = "mess.wav"

        spell(index_no, 1) = "mess"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        phonetic(index_no, 1) = "mes"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "e.bmp"
        mean(index_no, 1) = "混乱，めちゃくちゃ，だいなしにする"

        file_name(index_no, 2) = "miss.wav"
        spell(index_no, 2) = "miss"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        ' "mɪs" drops the doubled "s" the same way "mes" does, so both slots keep offset 1.
        phonetic(index_no, 2) = "mɪs"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "i.bmp"
        mean(index_no, 2) = "（ねらったものを）取りそこなう，逃す"

        '母音の使い方
        index_no = 147
        file_name(index_no, 1) = "set.wav"

        spell(index_no, 1) = "set"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        ' As with the other "e" words, the phonetic string equals the spelling here.
        phonetic(index_no, 1) = "set"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "e.bmp"
        mean(index_no, 1) = "置く，据え付ける，セットする"

        file_name(index_no, 2) = "sit.wav"
        spell(index_no, 2) = "sit"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "sɪt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "i.bmp"
        mean(index_no, 2) = "座る，腰かける"

        '母音の使い方
        index_no = 148
        ' Entries 148 to 151 put "@" in slot 1 and "ʌ" in slot 2. Entry 153 contrasts the same two
        ' vowels the other way round.
        file_name(index_no, 1) = "not.wav"

        spell(index_no, 1) = "not"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        phonetic(index_no, 1) = "n@t"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "…でない，…しない"

        file_name(index_no, 2) = "nut.wav"
        spell(index_no, 2) = "nut"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "nʌt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "u.bmp"
        ' The bracketed tags "[機]" and "[楽]" are plain characters in this string, and nothing in
        ' this method treats them specially.
        mean(index_no, 2) = "木の実，堅果，ナッツ，[機] ナット，[楽] 糸受け"

        '母音の使い方
        index_no = 149
        file_name(index_no, 1) = "dock.wav"

        spell(index_no, 1) = "dock"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        ' "d@k" is one character shorter than "dock", like "s@k" and "l@k". The vowel is marked
        ' before the point where the lengths differ.
        phonetic(index_no, 1) = "d@k"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "（船の）ドック（に入れる）"

        file_name(index_no, 2) = "duck.wav"
        spell(index_no, 2) = "duck"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "dʌk"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "u.bmp"
        mean(index_no, 2) = "カモ，アヒル"

        '母音の使い方
        index_no = 150
        ' "robber" and "rubber" have six letters, while their phonetic strings have four, since
        ' "bb" and "er" appear as "b" and "ɚ". The marked vowel at offset 1 is unaffected.
        file_name(index_no, 1) = "robber.wav"

        spell(index_no, 1) = "robber"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        ' Only the first vowel is marked. The final "ɚ" of this two-syllable word lies outside the
        ' highlight.
        phonetic(index_no, 1) = "r@bɚ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "（通例暴力を用いての）泥棒，強盗"

        file_name(index_no, 2) = "rubber.wav"
        spell(index_no, 2) = "rubber"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        ' "rʌbɚ" differs from "r@bɚ" only at offset 1, so the highlight falls on the one
        ' contrasting character.
        phonetic(index_no, 2) = "rʌbɚ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "u.bmp"
        mean(index_no, 2) = "ゴム，マッサージ師"

        '母音の使い方
        index_no = 151
        ' "lock" and "luck" repeat the pattern of "dock" and "duck": four-letter spellings,
        ' three-character phonetic strings, and offset 1 throughout.
        file_name(index_no, 1) = "lock.wav"

        spell(index_no, 1) = "lock"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        phonetic(index_no, 1) = "l@k"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "錠，錠前，（組み合って）動かない状態，錠をかける"

        file_name(index_no, 2) = "luck.wav"
        spell(index_no, 2) = "luck"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "lʌk"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "u.bmp"
        mean(index_no, 2) = "運，幸運"

        '母音の使い方
        index_no = 152
        ' Entry 152 is the only one with "æ" in slot 1 and "ʌ" in slot 2, the reverse of entries
        ' 140 to 143.
        file_name(index_no, 1) = "cap.wav"

        spell(index_no, 1) = "cap"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        ' "cap" is spelled with "c" but "kæp" begins with "k". Both are single characters at
        ' offset 0, so the vowel still sits at offset 1 in each string.
        phonetic(index_no, 1) = "kæp"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "a.bmp"
        mean(index_no, 1) = "（縁なしの）帽子，キャップ"

        file_name(index_no, 2) = "cup.wav"
        spell(index_no, 2) = "cup"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        ' "kʌp" and "kæp" differ only at offset 1, and the meanings and images carry the rest of
        ' the contrast.
        phonetic(index_no, 2) = "kʌp"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "u.bmp"
        mean(index_no, 2) = "カップ，茶わん"


        '母音の使い方
        index_no = 153
        ' "hot" is repeated from entry 137, and "hut" from entry 143. Each copy must be kept in
        ' step by hand.
        file_name(index_no, 1) = "hut.wav"

        spell(index_no, 1) = "hut"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        ' This phonetic string and its marks match entry 143 exactly, so a change to either copy
        ' leaves the other stale.
        phonetic(index_no, 1) = "hʌt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "u.bmp"
        mean(index_no, 1) = "小屋，仮兵舎"

        file_name(index_no, 2) = "hot.wav"
        spell(index_no, 2) = "hot"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "h@t"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "熱い，暑い，辛い"

        '母音の使い方
        index_no = 154
        ' These "ten" values duplicate slot 2 of entry 134.
        file_name(index_no, 1) = "ten.wav"

        ' Entry 154 is the only one with "e" in slot 1 and "ʌ" in slot 2. Entry 157 pairs the same
        ' vowels with "ʌ" first.
        spell(index_no, 1) = "ten"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        phonetic(index_no, 1) = "ten"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "e.bmp"
        mean(index_no, 1) = "１０"

        file_name(index_no, 2) = "tun.wav"
        spell(index_no, 2) = "tun"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        ' "tʌn" keeps the three-character shape of "ten", so the two slots differ only at offset 1
        ' and in their images.
        phonetic(index_no, 2) = "tʌn"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "u.bmp"
        mean(index_no, 2) = "大酒だる（に入れる）"

        '母音の使い方
        index_no = 155
        ' Entries 155 and 156 return to the "æ"/"e" contrast of entries 132 to 135, with the same
        ' slot order and images.
        file_name(index_no, 1) = "vat.wav"

        spell(index_no, 1) = "vat"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        phonetic(index_no, 1) = "væt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "a.bmp"
        mean(index_no, 1) = "大おけ，大たる，大おけに入れる"

        file_name(index_no, 2) = "vet.wav"
        spell(index_no, 2) = "vet"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "vet"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "e.bmp"
        mean(index_no, 2) = "獣医，（動物を）診療する"

        '母音の使い方
        index_no = 156
        file_name(index_no, 1) = "bat.wav"

        spell(index_no, 1) = "bat"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        ' "bæt" marks offset 1 like every three-letter word in this method, so the highlight
        ' always falls on the middle character.
        phonetic(index_no, 1) = "bæt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "a.bmp"
        mean(index_no, 1) = "バット，こん棒，（バットで)打つ； コウモリ"

        file_name(index_no, 2) = "bet.wav"
        spell(index_no, 2) = "bet"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "bet"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "e.bmp"
        mean(index_no, 2) = "賭ける，賭け（金）"

        '母音の使い方
        index_no = 157
        ' Entry 157 is the last one this method writes. After it returns, index_no still holds
        ' 157, because nothing here resets it.
        file_name(index_no, 1) = "but.wav"

        spell(index_no, 1) = "but"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1

        ' "bʌt" uses u.bmp, so this entry and entry 154 both set a u.bmp slot against an e.bmp
        ' slot.
        phonetic(index_no, 1) = "bʌt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1

        hint(index_no, 1) = "口形：　　　　　　　　　　"

        mouth_image(index_no, 1) = "u.bmp"
        mean(index_no, 1) = "しかし"

        ' These "bet" values duplicate slot 2 of entry 156. Two entries therefore contrast
        ' different vowels against the same word and audio file.
        file_name(index_no, 2) = "bet.wav"
        spell(index_no, 2) = "bet"

        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1

        phonetic(index_no, 2) = "bet"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1

        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "e.bmp"
        mean(index_no, 2) = "賭ける，賭け（金）"

    End Sub

End Class
