Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills entries 158 to 183 with fixed word pairs. Each block sets index_no first and then
    ''' writes both words, so a copied block whose index_no is not changed overwrites the earlier
    ''' entry. Arrays that are unallocated or too small make this throw NullReferenceException or
    ''' IndexOutOfRangeException.
    ''' </summary>
    Sub set_sound_inf_st3()

        ' index_no is a shared field, not a local. Every assignment below uses it as the first
        ' subscript, and the last block sets it to 183. Any code that reads index_no after this
        ' call returns therefore sees 183, not the value it held before.
        index_no = 158
        ' From 158 to 178, word 1 always has the long or gliding vowel with a two-letter mouth
        ' image (ae, ee, ie, oe, ue). Word 2 always has the short vowel with the one-letter image.
        file_name(index_no, 1) = "hate.wav"
        ' spell is the string that spell_mark_start and spell_mark_length point into, counting
        ' from 0. For "hate", h is 0 and a is 1, so start 1 with length 1 selects just "a".
        spell(index_no, 1) = "hate"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1
        ' The phonetic marks count characters of this string in the same 0-based way. Here h is 0,
        ' e is 1 and ɪ is 2, so start 1 with length 2 selects "eɪ". Editing a transcription means
        ' recounting both of its mark values.
        phonetic(index_no, 1) = "heɪt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        ' "hate" marks only the "a" (start 1, length 1), so its trailing e is flagged here
        ' instead.
        last_e(index_no, 1) = 1
        ' Every entry in this method uses this same label padded with full-width spaces.
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        ' Entries 158 to 164 all give word 1 ae.bmp, whether the vowel is spelled a with a final e
        ' (hate, cape, taste, age) or ai (rain, wait, pain). The image follows the sound rather
        ' than the letters.
        mouth_image(index_no, 1) = "ae.bmp"
        ' Senses in mean are separated by full-width commas, and separate groups of senses by a
        ' full-width semicolon, as in entries 159, 170 and 179.
        mean(index_no, 1) = "憎む，ひどく嫌う"
        ' The word 2 block writes the same fields as word 1 except last_e. Any element not written
        ' here keeps whatever value it held before this call.
        file_name(index_no, 2) = "hat.wav"
        spell(index_no, 2) = "hat"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        ' æ is a single character, so the phonetic mark for "hæt" is start 1, length 1, matching
        ' the one marked letter of the spelling.
        phonetic(index_no, 2) = "hæt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "a.bmp"
        mean(index_no, 2) = "（縁のある）帽子"

        index_no = 159
        ' Every file_name in this method is the spelling plus ".wav", so changing a word means
        ' changing both strings together.
        file_name(index_no, 1) = "cape.wav"
        spell(index_no, 1) = "cape"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "keɪp"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        last_e(index_no, 1) = 1
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ae.bmp"
        mean(index_no, 1) = "岬； [衣]ケープ（短いマント）"
        file_name(index_no, 2) = "cap.wav"
        spell(index_no, 2) = "cap"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "kæp"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "a.bmp"
        mean(index_no, 2) = "（縁なしの）帽子，キャップ"

        index_no = 160
        file_name(index_no, 1) = "rain.wav"
        spell(index_no, 1) = "rain"
        spell_mark_start(index_no, 1) = 1
        ' A two-letter vowel spelling such as "ai" carries length 2 and no last_e.
        spell_mark_length(index_no, 1) = 2
        ' The phonetic mark for "reɪn" is the same start 1, length 2 as for "heɪt". Only the
        ' spelling mark changes between the a...e and ai spellings.
        phonetic(index_no, 1) = "reɪn"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ae.bmp"
        mean(index_no, 1) = "雨，雨が降る"
        file_name(index_no, 2) = "ran.wav"
        spell(index_no, 2) = "ran"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "ræn"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "a.bmp"
        ' The gloss for "ran" names its base verb in parentheses, as the glosses for "got" and
        ' "bit" name get and bite.
        mean(index_no, 2) = "run（走る）の過去形"

        index_no = 161
        file_name(index_no, 1) = "wait.wav"
        spell(index_no, 1) = "wait"
        spell_mark_start(index_no, 1) = 1
        ' In "wait", w is 0, so start 1 with length 2 selects "ai".
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "weɪt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ae.bmp"
        mean(index_no, 1) = "待つ"
        file_name(index_no, 2) = "wet.wav"
        spell(index_no, 2) = "wet"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        ' For "wet", "pen", "test" and "set" the phonetic string equals the spelling, so their
        ' spelling and phonetic marks coincide at start 1, length 1.
        phonetic(index_no, 2) = "wet"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        ' Word 2 here takes e.bmp rather than a.bmp, because the short-vowel image matches the
        ' vowel of word 2 itself. The same holds again for pen, test, edge and set.
        mouth_image(index_no, 2) = "e.bmp"
        mean(index_no, 2) = "ぬれた，湿った，雨の，雨，湿気，ぬらす"

        index_no = 162
        file_name(index_no, 1) = "pain.wav"
        spell(index_no, 1) = "pain"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "peɪn"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ae.bmp"
        mean(index_no, 1) = "痛み，苦痛，苦痛を与える"
        file_name(index_no, 2) = "pen.wav"
        spell(index_no, 2) = "pen"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "pen"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "e.bmp"
        mean(index_no, 2) = "ペン"

        index_no = 163
        file_name(index_no, 1) = "taste.wav"
        spell(index_no, 1) = "taste"
        spell_mark_start(index_no, 1) = 1
        ' Only the a of "taste" is marked. last_e is still set although two consonants sit between
        ' the marked vowel and the final e, so the flag does not depend on that gap.
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "teɪst"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        last_e(index_no, 1) = 1
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ae.bmp"
        mean(index_no, 1) = "味，味わう"
        file_name(index_no, 2) = "test.wav"
        spell(index_no, 2) = "test"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "test"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "e.bmp"
        mean(index_no, 2) = "試験，検査，テスト，試験する"

        index_no = 164
        file_name(index_no, 1) = "age.wav"
        spell(index_no, 1) = "age"
        ' The vowel opens the word, so the spelling and phonetic offsets are both 0.
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "eɪʤ"
        ' Start 0 with length 2 selects "eɪ". ʤ is one character, so "eɪʤ" has three.
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        last_e(index_no, 1) = 1
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ae.bmp"
        mean(index_no, 1) = "年齢，時代，年をとる"
        ' Word 2 never sets last_e in this method, so the final e of "edge" is not flagged.
        file_name(index_no, 2) = "edge.wav"
        spell(index_no, 2) = "edge"
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 1
        ' ʤ counts as one character, so "eʤ" is two characters long and start 0 with length 1
        ' selects only the e.
        phonetic(index_no, 2) = "eʤ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "e.bmp"
        mean(index_no, 2) = "刃，かど，ふち，かどをつける"

        index_no = 165
        file_name(index_no, 1) = "seat.wav"
        spell(index_no, 1) = "seat"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        ' ː is its own character in the string, so start 1 with length 2 selects "iː" in "siːt"
        ' and the long mark stays inside the highlighted span.
        phonetic(index_no, 1) = "siːt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        ' Entries 165 to 169 use ee.bmp for word 1. Word 2 varies: e.bmp for set, and i.bmp for
        ' rich, dip, sit and hit.
        mouth_image(index_no, 1) = "ee.bmp"
        mean(index_no, 1) = "腰かけ，シート，着席させる"
        file_name(index_no, 2) = "set.wav"
        spell(index_no, 2) = "set"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "set"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "e.bmp"
        mean(index_no, 2) = "置く，据え付ける，セットする"

        index_no = 166
        file_name(index_no, 1) = "reach.wav"
        spell(index_no, 1) = "reach"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        ' ʧ is one character, so "riːʧ" has four characters and start 1, length 2 again selects
        ' "iː".
        phonetic(index_no, 1) = "riːʧ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ee.bmp"
        mean(index_no, 1) = "着く，達する，手を伸ばす"
        file_name(index_no, 2) = "rich.wav"
        spell(index_no, 2) = "rich"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "rɪʧ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "i.bmp"
        mean(index_no, 2) = "金持ちの，豊かな "

        index_no = 167
        file_name(index_no, 1) = "deep.wav"
        spell(index_no, 1) = "deep"
        spell_mark_start(index_no, 1) = 1
        ' The doubled letters "ee" get length 2, like the vowel pairs ea and ai.
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "diːp"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ee.bmp"
        mean(index_no, 1) = "深い，奥行きのある"
        file_name(index_no, 2) = "dip.wav"
        spell(index_no, 2) = "dip"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "dɪp"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "i.bmp"
        mean(index_no, 2) = "ちょっと浸す，すくい上げる"

        index_no = 168
        ' "seat" already appears at entry 165 with identical data, and "sit" appears here and at
        ' 172. A correction to a repeated word must be made in every entry that holds it.
        file_name(index_no, 1) = "seat.wav"
        spell(index_no, 1) = "seat"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "siːt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ee.bmp"
        mean(index_no, 1) = "腰かけ，シート，着席させる"
        file_name(index_no, 2) = "sit.wav"
        spell(index_no, 2) = "sit"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "sɪt"
        ' Each short i word from entry 166 to 172 marks the single ɪ at start 1, length 1 and uses
        ' i.bmp.
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "i.bmp"
        mean(index_no, 2) = "座る，腰かける"

        index_no = 169
        file_name(index_no, 1) = "heat.wav"
        spell(index_no, 1) = "heat"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        ' Entries 165 to 169 all mark "ea" or "ee" with length 2 and "iː" with length 2, so in
        ' this group the spelling and phonetic spans are the same size.
        phonetic(index_no, 1) = "hiːt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ee.bmp"
        mean(index_no, 1) = "熱，暑さ，熱する"
        file_name(index_no, 2) = "hit.wav"
        spell(index_no, 2) = "hit"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "hɪt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "i.bmp"
        mean(index_no, 2) = "打つ，命中する"


        index_no = 170
        file_name(index_no, 1) = "bite.wav"
        spell(index_no, 1) = "bite"
        spell_mark_start(index_no, 1) = 1
        ' Only the i of "bite" is marked. The trailing e is signalled through last_e below, as in
        ' the other i...e words.
        spell_mark_length(index_no, 1) = 1
        ' The '@' sits at offset 1 and is the first of the two marked characters "@ɪ".
        phonetic(index_no, 1) = "b@ɪt"
        ' The same two-character span at offset 1 appears in k@ɪt, s@ɪt, p@ɪ, l@ɪ and d@ɪ, so each
        ' of them also uses start 1, length 2.
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        last_e(index_no, 1) = 1
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        ' ie.bmp serves both the i...e spellings here and the ie spellings of entries 180 to 182.
        mouth_image(index_no, 1) = "ie.bmp"
        mean(index_no, 1) = "かむ，かみつく，食いつく"
        file_name(index_no, 2) = "bit.wav"
        spell(index_no, 2) = "bit"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "bɪt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "i.bmp"
        mean(index_no, 2) = "小片，少し，少量； bite（かむ）の過去形･過去分詞"

        index_no = 171
        file_name(index_no, 1) = "kite.wav"
        spell(index_no, 1) = "kite"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "k@ɪt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        last_e(index_no, 1) = 1
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ie.bmp"
        mean(index_no, 1) = "凧，[鳥]トビ"
        file_name(index_no, 2) = "kit.wav"
        spell(index_no, 2) = "kit"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "kɪt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "i.bmp"
        mean(index_no, 2) = "道具一式，組み立て部品一式"

        index_no = 172
        file_name(index_no, 1) = "site.wav"
        spell(index_no, 1) = "site"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1
        ' The i...e entries 170 to 172 all pair an ie.bmp word with a short i word that uses
        ' i.bmp.
        phonetic(index_no, 1) = "s@ɪt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        last_e(index_no, 1) = 1
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ie.bmp"
        mean(index_no, 1) = "敷地，現場"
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

        index_no = 173
        file_name(index_no, 1) = "note.wav"
        spell(index_no, 1) = "note"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1
        ' In "noʊt" the span at start 1, length 2 is "oʊ". The spelling mark is the single o, with
        ' the final e flagged through last_e.
        phonetic(index_no, 1) = "noʊt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        last_e(index_no, 1) = 1
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "oe.bmp"
        mean(index_no, 1) = "覚え書き，メモ，書き留める"
        file_name(index_no, 2) = "not.wav"
        spell(index_no, 2) = "not"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        ' Here start 1 with length 1 selects the single '@' of "n@t", so the short vowel is one
        ' character where word 1's "oʊ" was two.
        phonetic(index_no, 2) = "n@t"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "…でない，…しない"

        index_no = 174
        file_name(index_no, 1) = "cloak.wav"
        spell(index_no, 1) = "cloak"
        ' The leading "cl" / "kl" puts the vowel at offset 2 in both spelling and phonetic.
        spell_mark_start(index_no, 1) = 2
        ' c is 0 and l is 1, so start 2 with length 2 selects "oa" in "cloak".
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "kloʊk"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "oe.bmp"
        mean(index_no, 1) = "マント，（袖のない）コート，クローク"
        file_name(index_no, 2) = "clock.wav"
        spell(index_no, 2) = "clock"
        spell_mark_start(index_no, 2) = 2
        ' For "clock", start 2 with length 1 selects the o, and the phonetic "kl@k" is marked the
        ' same way at its '@'.
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "kl@k"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "時計（掛時計，置時計など）"

        index_no = 175
        file_name(index_no, 1) = "goat.wav"
        spell(index_no, 1) = "goat"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        ' The '#' fills offset 0, so the vowel mark still begins at 1.
        phonetic(index_no, 1) = "#oʊt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "oe.bmp"
        mean(index_no, 1) = "[動]ヤギ "
        file_name(index_no, 2) = "got.wav"
        spell(index_no, 2) = "got"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        ' In "#@t", start 1 with length 1 selects the '@', mirroring "n@t" in entry 173.
        phonetic(index_no, 2) = "#@t"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "get（得る）の過去形･過去分詞"

        index_no = 176
        file_name(index_no, 1) = "cute.wav"
        spell(index_no, 1) = "cute"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1
        ' The spelling mark of "cute" is one letter but its phonetic mark is three characters, so
        ' the two lengths are set independently and need not match.
        phonetic(index_no, 1) = "kjuːt"
        phonetic_mark_start(index_no, 1) = 1
        ' The mark includes the glide, so length 3 covers "juː" while the spelling marks the
        ' single letter u.
        phonetic_mark_length(index_no, 1) = 3
        last_e(index_no, 1) = 1
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ue.bmp"
        mean(index_no, 1) = "かわいい，きれいな"
        file_name(index_no, 2) = "cut.wav"
        spell(index_no, 2) = "cut"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        ' ʌ is one character, so start 1, length 1 selects it in "kʌt", as in "tʌb" and "hʌt"
        ' below.
        phonetic(index_no, 2) = "kʌt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "u.bmp"
        mean(index_no, 2) = "切る，切取る"

        index_no = 177
        file_name(index_no, 1) = "tube.wav"
        spell(index_no, 1) = "tube"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1
        ' Unlike "kjuːt", "tuːb" has no glide before the vowel, so its phonetic mark is length 2
        ' and covers "uː" only.
        phonetic(index_no, 1) = "tuːb"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        ' cute, tube and pole set last_e for word 1. hoot, pool and the ay, ie and ow words do
        ' not, because their vowel mark already spans two letters.
        last_e(index_no, 1) = 1
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ue.bmp"
        mean(index_no, 1) = "管，筒，トンネル，チューブ"
        file_name(index_no, 2) = "tub.wav"
        spell(index_no, 2) = "tub"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "tʌb"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "u.bmp"
        mean(index_no, 2) = "おけ，たらい，浴槽"

        index_no = 178
        file_name(index_no, 1) = "hoot.wav"
        spell(index_no, 1) = "hoot"
        spell_mark_start(index_no, 1) = 1
        ' The two letters "oo" are marked with length 2 and the entry uses ue.bmp, so the image is
        ' chosen by the sound "uː", not by the letter o.
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "huːt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ue.bmp"
        mean(index_no, 1) = "（フクロウが）ホーホーと鳴く（声），やじる（声）"
        file_name(index_no, 2) = "hut.wav"
        spell(index_no, 2) = "hut"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "hʌt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "u.bmp"
        mean(index_no, 2) = "小屋，仮兵舎"

        index_no = 179
        ' From entry 179 onward, both words of a pair use two-letter mouth images (oe/ue, ie/ae,
        ' ae/ie, oe/au). The long-versus-short ordering above no longer applies.
        file_name(index_no, 1) = "pole.wav"
        spell(index_no, 1) = "pole"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1
        ' In "poʊl", start 1 with length 2 selects "oʊ". The same span is used for "noʊt", for
        ' "kloʊk" at offset 2 and for "loʊ".
        phonetic(index_no, 1) = "poʊl"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        ' This is assigned after hint, unlike the other blocks. The order within a block has no
        ' effect because each line writes a separate array.
        last_e(index_no, 1) = 1
        mouth_image(index_no, 1) = "oe.bmp"
        mean(index_no, 1) = "棒，さお，柱； 極"
        file_name(index_no, 2) = "pool.wav"
        spell(index_no, 2) = "pool"
        spell_mark_start(index_no, 2) = 1
        ' Word 2 here is marked like hoot in entry 178: "oo" with length 2 and "uː" with length 2.
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "puːl"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ue.bmp"
        mean(index_no, 2) = "水たまり，小さな池，(水泳)プール； 共同出資，賭金"

        index_no = 180
        file_name(index_no, 1) = "pie.wav"
        ' The e lies inside the two-letter "ie" mark, so last_e is not set for "pie", "lie" or
        ' "die".
        spell(index_no, 1) = "pie"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        ' Start 1 with length 2 selects "@ɪ" in "p@ɪ", so the mark ends exactly at the last
        ' character of the three-character string.
        phonetic(index_no, 1) = "p@ɪ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ie.bmp"
        mean(index_no, 1) = "[食]パイ"
        file_name(index_no, 2) = "pay.wav"
        spell(index_no, 2) = "pay"
        spell_mark_start(index_no, 2) = 1
        ' The y in "pay", "lay" and "day" is part of the two-letter mark, in the same way the e is
        ' in "pie", "lie" and "die".
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "peɪ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        ' Every ae.bmp entry in this method has "eɪ" as its marked phonetic span, whether spelled
        ' a...e, ai or ay.
        mouth_image(index_no, 2) = "ae.bmp"
        mean(index_no, 2) = "支払う"

        index_no = 181
        file_name(index_no, 1) = "lay.wav"
        spell(index_no, 1) = "lay"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "leɪ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ae.bmp"
        mean(index_no, 1) = "横たえる，置く； lie（横たわる）の過去形"
        file_name(index_no, 2) = "lie.wav"
        spell(index_no, 2) = "lie"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        ' Entries 180 to 182 do not keep one order for the ie and ae words: pie/pay puts ie first,
        ' while lay/lie and day/die put ae first.
        phonetic(index_no, 2) = "l@ɪ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ie.bmp"
        mean(index_no, 2) = "横たわる； うそ，うそをつく"

        index_no = 182
        file_name(index_no, 1) = "day.wav"
        spell(index_no, 1) = "day"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "deɪ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ae.bmp"
        mean(index_no, 1) = "日，一日，昼，日中"
        file_name(index_no, 2) = "die.wav"
        spell(index_no, 2) = "die"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "d@ɪ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ie.bmp"
        mean(index_no, 2) = "死ぬ； さいころ"

        index_no = 183
        file_name(index_no, 1) = "low.wav"
        spell(index_no, 1) = "low"
        spell_mark_start(index_no, 1) = 1
        ' "ow" in "low" is marked with length 2, matching the two characters of "oʊ".
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "loʊ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "oe.bmp"
        mean(index_no, 1) = "低い，低く"
        file_name(index_no, 2) = "law.wav"
        spell(index_no, 2) = "law"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        ' "ɔː" counts as two characters, so its length 2 matches the two letters "aw".
        phonetic(index_no, 2) = "lɔː"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        ' au.bmp appears only here in this method. Every other word 2 image from entry 179 on is
        ' ue, ae or ie.
        mouth_image(index_no, 2) = "au.bmp"
        mean(index_no, 2) = "法，法律"


    End Sub

End Class
