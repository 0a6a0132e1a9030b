' Fills rows 184 through 239 of the form's two-column word tables with one pair of contrasting
' words per row, putting the first word in slot 1 and the second in slot 2. For each word it
' stores an audio file name, the spelling and a phonetic string. It also stores a start and length
' marking the contrasted letters in the spelling, a second start and length marking the matching
' symbols in the phonetic string, a hint, a mouth picture file name and a Japanese gloss. index_no
' and every table written here are fields declared outside this method and shared with the rest of
' the form. They must already accept first indices up to 239 and second indices of 1 and 2 before
' set_sound_inf_st7 runs, or the first out-of-range write fails. The method only writes and reads
' nothing back, so the rows can be filled in any order relative to other code that writes
' different rows.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes rows 184 to 239 in ascending order, one block per row. Each block sets index_no
    ''' first, because every assignment after it in the block uses index_no as the row. When the
    ''' method returns, index_no is left at 239, the last row written. Calling the method again
    ''' writes the same values into the same rows.
    ''' </summary>
    Public Sub set_sound_inf_st7()

        ' Row 184 contrasts book and buck. Each slot gets the same ten fields in the same order:
        ' file, spelling, spelling span, phonetic string, phonetic span, hint, picture and gloss.
        ' Six slots in this method add an eleventh field, last_e.
        index_no = 184
        file_name(index_no, 1) = "book.wav"
        spell(index_no, 1) = "book"
        ' The spans fit a zero-based start. Start 1 with length 2 covers "oo" in "book", the
        ' letters that differ from the "u" in "buck". A start of 0 would begin at the first
        ' letter.
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "bʊk"
        ' The phonetic span is counted separately from the spelling span because letters and
        ' symbols do not line up one to one. Here start 1 with length 1 picks the single symbol
        ' "ʊ" in "bʊk", while the spelling needed two letters.
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1
        ' Every entry in this method assigns this same hint text, a label followed by full-width
        ' spaces. The hint therefore never tells the two words of a pair apart; the spans, picture
        ' and gloss do.
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        ' mouth_image and file_name hold bare file names with no folder part. book and buck get
        ' different pictures, "oo.bmp" and "u.bmp", matching their different marked vowels.
        mouth_image(index_no, 1) = "oo.bmp"
        ' mean holds a Japanese gloss. It can list several senses separated by full-width commas,
        ' as here with three senses.
        mean(index_no, 1) = "本，記入する，予約する"
        file_name(index_no, 2) = "buck.wav"
        spell(index_no, 2) = "buck"
        ' In buck, start 1 with length 1 marks only "u". That matches the single phonetic symbol
        ' "ʌ", so in this slot both spans have the same length.
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "bʌk"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "u.bmp"
        mean(index_no, 2) = "雄ジカ，ドル"

        ' Row 185 (look, luck) repeats the numbers of row 184 exactly. The spelling spans are 1/2
        ' and 1/1, and both phonetic spans are 1/1, because only the letters differ, not where
        ' they sit.
        index_no = 185
        file_name(index_no, 1) = "look.wav"
        spell(index_no, 1) = "look"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "lʊk"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 1
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "oo.bmp"
        mean(index_no, 1) = "見る，眺める"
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

        ' Row 186 contrasts two diphthongs. Both phonetic spans have length 2 because "ɔɪ" and
        ' "eɪ" are two symbols each. Both spellings mark two letters, "oy" and "ay".
        index_no = 186
        file_name(index_no, 1) = "boy.wav"
        spell(index_no, 1) = "boy"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "bɔɪ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "oi.bmp"
        mean(index_no, 1) = "男の子，少年"
        file_name(index_no, 2) = "bay.wav"
        spell(index_no, 2) = "bay"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "beɪ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ae.bmp"
        mean(index_no, 2) = "湾"

        index_no = 187
        file_name(index_no, 1) = "tie.wav"
        spell(index_no, 1) = "tie"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        ' Phonetic strings can contain "@" and "#". Each counts as one character in a span, so
        ' start 1 with length 2 over "t@ɪ" takes "@ɪ", and the final symbol falls outside the
        ' span.
        phonetic(index_no, 1) = "t@ɪ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ie.bmp"
        mean(index_no, 1) = "結ぶ，ネクタイ"
        file_name(index_no, 2) = "toy.wav"
        spell(index_no, 2) = "toy"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        ' toy reuses the numbers of boy in row 186. The same word shape gives the same spans
        ' whichever row or slot it lands in.
        phonetic(index_no, 2) = "tɔɪ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "oi.bmp"
        mean(index_no, 2) = "おもちゃ"

        index_no = 188
        file_name(index_no, 1) = "vice.wav"
        spell(index_no, 1) = "vice"
        spell_mark_start(index_no, 1) = 1
        ' For vice the spelling mark is one letter, "i", but the phonetic mark is two symbols,
        ' "@ɪ". The two lengths in a slot are set independently and need not match.
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "v@ɪs"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        ' last_e is assigned in only six slots in this method (vice, tone, nose, bike, like and
        ' bone), and always to 1. In each of these the spelling span has length 1, so the final
        ' "e" lies outside the marked letters. Slots that skip this assignment keep whatever value
        ' the table already held at that position, because nothing here clears it.
        last_e(index_no, 1) = 1
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ie.bmp"
        mean(index_no, 1) = "悪"
        file_name(index_no, 2) = "voice.wav"
        spell(index_no, 2) = "voice"
        spell_mark_start(index_no, 2) = 1
        ' voice marks the two letters "oi" for the same two-symbol sound that vice marks with one
        ' letter. It has no last_e, even though it ends in "e".
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "vɔɪs"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "oi.bmp"
        mean(index_no, 2) = "声"

        index_no = 189
        file_name(index_no, 1) = "tone.wav"
        spell(index_no, 1) = "tone"
        spell_mark_start(index_no, 1) = 1
        ' tone follows the pattern of vice: a one-letter spelling span over "o", a two-symbol
        ' phonetic span over "oʊ", and last_e set to 1 just below.
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "toʊn"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        last_e(index_no, 1) = 1
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "oe.bmp"
        mean(index_no, 1) = "（音の）調子，口調"
        file_name(index_no, 2) = "town.wav"
        spell(index_no, 2) = "town"
        spell_mark_start(index_no, 2) = 1
        ' Its partner town spells the contrasted sound with two letters, "ow", so its spelling
        ' length is 2. It sets no last_e, even though it shares a row with a slot that does.
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "t@ʊn"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ou.bmp"
        mean(index_no, 2) = "町，都会"

        ' Row 190 (load, loud) marks two letters in each spelling, "oa" and "ou", and two symbols
        ' in each phonetic string. The two slots differ only in their strings, not in their
        ' numbers.
        index_no = 190
        file_name(index_no, 1) = "load.wav"
        spell(index_no, 1) = "load"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "loʊd"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "oe.bmp"
        mean(index_no, 1) = "荷，積み荷，積む"
        file_name(index_no, 2) = "loud.wav"
        spell(index_no, 2) = "loud"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "l@ʊd"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ou.bmp"
        mean(index_no, 2) = "音（声）の大きい"

        index_no = 191
        file_name(index_no, 1) = "nose.wav"
        spell(index_no, 1) = "nose"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 1
        phonetic(index_no, 1) = "noʊz"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        ' nose is the third slot-1 word with last_e. Its spelling span is start 1, length 1 over
        ' "o", the same numbers as tone two rows earlier.
        last_e(index_no, 1) = 1
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "oe.bmp"
        mean(index_no, 1) = "鼻"
        file_name(index_no, 2) = "noise.wav"
        spell(index_no, 2) = "noise"
        spell_mark_start(index_no, 2) = 1
        ' noise marks "oi" with start 1 and length 2. Its phonetic "nɔɪz" marks "ɔɪ" with the same
        ' numbers.
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "nɔɪz"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "oi.bmp"
        mean(index_no, 2) = "雑音，騒音"

        ' Row 192 (dawn, down) uses start 1 and length 2 in all four spans. The same numbers mark
        ' "aw" in one word and "ow" in the other, because the pair differs at the same place.
        index_no = 192
        file_name(index_no, 1) = "dawn.wav"
        spell(index_no, 1) = "dawn"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "dɔːn"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "夜明け，あけぼの，夜が明ける"
        file_name(index_no, 2) = "down.wav"
        spell(index_no, 2) = "down"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "d@ʊn"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ou.bmp"
        ' A gloss can hold two groups of senses split by a full-width semicolon, as the gloss for
        ' down does here.
        mean(index_no, 2) = "下へ，下への； わた毛，うぶ毛"

        index_no = 193
        file_name(index_no, 1) = "jaw.wav"
        spell(index_no, 1) = "jaw"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        ' "ʤ" is a single character, so the vowel "ɔː" in "ʤɔː" still starts at phonetic index 1,
        ' just as "aw" starts at spelling index 1 after the one letter "j".
        phonetic(index_no, 1) = "ʤɔː"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "あご"
        file_name(index_no, 2) = "joy.wav"
        spell(index_no, 2) = "joy"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "ʤɔɪ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "oi.bmp"
        mean(index_no, 2) = "喜び，うれしさ"

        index_no = 194
        file_name(index_no, 1) = "hawk.wav"
        spell(index_no, 1) = "hawk"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "hɔːk"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "[鳥]タカ"
        file_name(index_no, 2) = "hook.wav"
        spell(index_no, 2) = "hook"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "hʊk"
        phonetic_mark_start(index_no, 2) = 1
        ' hook marks two spelling letters, "oo", but only one phonetic symbol, "ʊ". That is the
        ' same split as book in row 184, and it gets the same picture.
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "oo.bmp"
        mean(index_no, 2) = "（物を引っ掛ける）かぎ，フック，引っかける"

        ' Row 195 pairs a two-letter, two-symbol mark in barn ("ar", "@ɚ") with a one-letter,
        ' one-symbol mark in ban ("a", "æ"). The two slots use different picture files.
        index_no = 195
        file_name(index_no, 1) = "barn.wav"
        spell(index_no, 1) = "barn"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "b@ɚn"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "納屋，物置"
        file_name(index_no, 2) = "ban.wav"
        spell(index_no, 2) = "ban"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "bæn"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "a.bmp"
        mean(index_no, 2) = "禁止，禁止する"

        index_no = 196
        file_name(index_no, 1) = "chart.wav"
        spell(index_no, 1) = "chart"
        ' chart starts its spelling span at 2 because "ch" takes two letters, but its phonetic
        ' span starts at 1 because "ʧ" is one symbol. Start 2, length 2 gives "ar", and start 1,
        ' length 2 gives "@ɚ".
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "ʧ@ɚt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "図，表，グラフ"
        file_name(index_no, 2) = "chat.wav"
        spell(index_no, 2) = "chat"
        ' chat keeps the same gap between the two starts. Spelling start 2 marks "a", and phonetic
        ' start 1 marks "æ".
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "ʧæt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "a.bmp"
        mean(index_no, 2) = "おしゃべり（する）"

        index_no = 197
        ' hurt appears again as slot 1 of rows 206 and 220 with identical values. Each row holds
        ' its own copy, so a change to hurt's data has to be repeated in all three rows.
        file_name(index_no, 1) = "hurt.wav"
        spell(index_no, 1) = "hurt"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "hɚːt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ir.bmp"
        mean(index_no, 1) = "傷(つける)，けが(をさせる)，痛む"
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

        index_no = 198
        file_name(index_no, 1) = "part.wav"
        spell(index_no, 1) = "part"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "p@ɚt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "部分，要素，役割，分ける"
        file_name(index_no, 2) = "pot.wav"
        spell(index_no, 2) = "pot"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "p@t"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        ' Both words of row 198 use "o.bmp", so the picture does not always separate a pair. Here
        ' the difference lies in the span lengths, 2 against 1, and in the phonetic strings.
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "つぼ，鉢，ポット，つぼに入れる"

        index_no = 199
        file_name(index_no, 1) = "sharp.wav"
        spell(index_no, 1) = "sharp"
        ' Like chart, sharp skips two letters "sh" in the spelling (start 2) but only one symbol
        ' "ʃ" in the phonetic string (start 1).
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "ʃ@ɚp"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "鋭い，鋭利な"
        file_name(index_no, 2) = "shop.wav"
        spell(index_no, 2) = "shop"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "ʃ@p"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "店，仕事場"

        index_no = 200
        file_name(index_no, 1) = "shark.wav"
        spell(index_no, 1) = "shark"
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "ʃ@ɚk"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "[魚]サメ"
        file_name(index_no, 2) = "shock.wav"
        spell(index_no, 2) = "shock"
        ' shock marks just "o", start 2 and length 1, while "ck" stays unmarked. Its phonetic
        ' span, start 1 and length 1, picks "@" out of "ʃ@k".
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "ʃ@k"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "衝撃，ショック，衝撃を与える"

        index_no = 201
        file_name(index_no, 1) = "cork.wav"
        spell(index_no, 1) = "cork"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        ' cork marks "or" in the spelling and "ɔɚ" in the phonetic string, and shows "au.bmp". Its
        ' partner cock marks one letter and one symbol and shows "o.bmp".
        phonetic(index_no, 1) = "kɔɚk"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "コルク"
        file_name(index_no, 2) = "cock.wav"
        spell(index_no, 2) = "cock"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "k@k"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "雄鶏（おんどり），蛇口，栓"

        index_no = 202
        file_name(index_no, 1) = "sport.wav"
        spell(index_no, 1) = "sport"
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "spɔɚt"
        ' In sport both spans start at 2. "sp" is two letters and also two phonetic symbols, so no
        ' offset gap arises, unlike chart and sharp.
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "運動，競技，娯楽，楽しみ"
        file_name(index_no, 2) = "spot.wav"
        spell(index_no, 2) = "spot"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "sp@t"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "点，場所，地点"

        index_no = 203
        file_name(index_no, 1) = "dark.wav"
        spell(index_no, 1) = "dark"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        ' dark and the later rows carp, cart and hart set their spans the same way: start 1 and
        ' length 2 over "ar" and "@ɚ", against a one-letter, one-symbol mark in the partner.
        phonetic(index_no, 1) = "d@ɚk"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "暗い，やみの，暗がり"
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

        index_no = 204
        file_name(index_no, 1) = "carp.wav"
        spell(index_no, 1) = "carp"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "k@ɚp"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "o.bmp"
        ' carp's gloss has two sense groups split by a full-width semicolon. The "[魚]" prefix is
        ' part of the stored text, not a separate field.
        mean(index_no, 1) = "[魚]コイ； あら捜しする"
        file_name(index_no, 2) = "cup.wav"
        spell(index_no, 2) = "cup"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "kʌp"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "u.bmp"
        mean(index_no, 2) = "カップ，茶わん"

        index_no = 205
        file_name(index_no, 1) = "cart.wav"
        spell(index_no, 1) = "cart"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "k@ɚt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "荷車，荷車で運ぶ"
        file_name(index_no, 2) = "cut.wav"
        spell(index_no, 2) = "cut"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "kʌt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "u.bmp"
        mean(index_no, 2) = "切る，切取る"

        index_no = 206
        file_name(index_no, 1) = "hurt.wav"
        spell(index_no, 1) = "hurt"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        ' Row 206 stores hurt with the same values as row 197. Only its partner, hut instead of
        ' hat, differs.
        phonetic(index_no, 1) = "hɚːt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ir.bmp"
        mean(index_no, 1) = "傷(つける)，けが(をさせる)，痛む"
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

        index_no = 207
        file_name(index_no, 1) = "turn.wav"
        spell(index_no, 1) = "turn"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        ' turn marks "ur" and "ɚː", a two-symbol phonetic span, while tun in slot 2 marks one
        ' letter and one symbol.
        phonetic(index_no, 1) = "tɚːn"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ir.bmp"
        mean(index_no, 1) = "回す，回る，回転"
        file_name(index_no, 2) = "tun.wav"
        spell(index_no, 2) = "tun"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "tʌn"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "u.bmp"
        mean(index_no, 2) = "大酒だる（に入れる）"

        index_no = 208
        file_name(index_no, 1) = "tear.wav"
        spell(index_no, 1) = "tear"
        spell_mark_start(index_no, 1) = 1
        ' tear marks three letters, start 1 and length 3 giving "ear", against two phonetic
        ' symbols, "ɪɚ". A spelling span may be longer than its phonetic span.
        spell_mark_length(index_no, 1) = 3
        phonetic(index_no, 1) = "tɪɚ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ear.bmp"
        mean(index_no, 1) = "涙"
        file_name(index_no, 2) = "tea.wav"
        spell(index_no, 2) = "tea"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "tiː"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ee.bmp"
        mean(index_no, 2) = "お茶"

        index_no = 209
        file_name(index_no, 1) = "near.wav"
        spell(index_no, 1) = "near"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 3
        phonetic(index_no, 1) = "nɪɚ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ear.bmp"
        mean(index_no, 1) = "近く，近い"
        file_name(index_no, 2) = "knee.wav"
        spell(index_no, 2) = "knee"
        ' knee starts its spelling span at 2 to skip "kn", giving "ee". Its phonetic span starts
        ' at 1 because "niː" has one symbol before the vowel.
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "niː"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ee.bmp"
        mean(index_no, 2) = "ひざ"

        index_no = 210
        file_name(index_no, 1) = "bark.wav"
        spell(index_no, 1) = "bark"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "b@ɚk"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "（犬などが）ほえる"
        file_name(index_no, 2) = "bike.wav"
        spell(index_no, 2) = "bike"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "b@ɪk"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        ' Here last_e is set on slot 2, not slot 1. The flag goes with the word bike, not with a
        ' position in the pair.
        last_e(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ie.bmp"
        mean(index_no, 2) = "自転車，バイク"

        index_no = 211
        file_name(index_no, 1) = "lark.wav"
        spell(index_no, 1) = "lark"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "l@ɚk"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "[鳥]ヒバリ"
        file_name(index_no, 2) = "like.wav"
        spell(index_no, 2) = "like"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "l@ɪk"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        ' like repeats bike's pattern: a one-letter mark on "i", a two-symbol mark on "@ɪ", and
        ' last_e set to 1.
        last_e(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ie.bmp"
        mean(index_no, 2) = "同様な，類似の； 好き，好む"

        index_no = 212
        file_name(index_no, 1) = "girl.wav"
        spell(index_no, 1) = "girl"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        ' "#ɚːl" begins with "#", which counts as one character. Start 1 with length 2 therefore
        ' yields "ɚː".
        phonetic(index_no, 1) = "#ɚːl"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ir.bmp"
        mean(index_no, 1) = "女の子，少女"
        file_name(index_no, 2) = "goal.wav"
        spell(index_no, 2) = "goal"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "#oʊl"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "oe.bmp"
        mean(index_no, 2) = "目標，目的，決勝点，ゴール"

        index_no = 213
        file_name(index_no, 1) = "born.wav"
        spell(index_no, 1) = "born"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "bɔɚn"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "bear（生む）の過去分詞"
        file_name(index_no, 2) = "bone.wav"
        spell(index_no, 2) = "bone"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 1
        phonetic(index_no, 2) = "boʊn"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        ' bone is the last of the six slots with last_e. Its spelling span covers just "o" at
        ' start 1, while the phonetic span covers "oʊ".
        last_e(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "oe.bmp"
        mean(index_no, 2) = "骨"

        index_no = 214
        file_name(index_no, 1) = "form.wav"
        spell(index_no, 1) = "form"
        spell_mark_start(index_no, 1) = 1
        ' form and foam both use start 1 and length 2 in every span. The marked letters "or" and
        ' "oa" differ, and so do the pictures.
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "fɔɚm"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "形，姿，書式"
        file_name(index_no, 2) = "foam.wav"
        spell(index_no, 2) = "foam"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "foʊm"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "oe.bmp"
        mean(index_no, 2) = "泡，泡立つ"

        index_no = 215
        file_name(index_no, 1) = "dart.wav"
        spell(index_no, 1) = "dart"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "d@ɚt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "投げ矢，ダーツ"
        file_name(index_no, 2) = "doubt.wav"
        spell(index_no, 2) = "doubt"
        spell_mark_start(index_no, 2) = 1
        ' doubt marks "ou" with start 1 and length 2. The unmarked "bt" after it does not change
        ' the numbers.
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "d@ʊt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ou.bmp"
        mean(index_no, 2) = "疑う，疑い"

        index_no = 216
        file_name(index_no, 1) = "car.wav"
        spell(index_no, 1) = "car"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "k@ɚ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "自動車，乗用車，鉄道車両"
        file_name(index_no, 2) = "cow.wav"
        ' cow appears again in slot 2 of row 239 with identical values.
        spell(index_no, 2) = "cow"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "k@ʊ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ou.bmp"
        mean(index_no, 2) = "雌牛，乳牛"

        index_no = 217
        file_name(index_no, 1) = "sore.wav"
        spell(index_no, 1) = "sore"
        spell_mark_start(index_no, 1) = 1
        ' sore ends in "e" but sets no last_e. Its spelling span, start 1 and length 3, already
        ' covers "ore", including that final letter.
        spell_mark_length(index_no, 1) = 3
        phonetic(index_no, 1) = "sɔɚ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "痛い，ひりひりする，傷"
        file_name(index_no, 2) = "saw.wav"
        ' saw also fills slot 1 of row 235 with the same values. Here it shares "au.bmp" with
        ' sore, so both pictures in this row are the same.
        spell(index_no, 2) = "saw"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "sɔː"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "au.bmp"
        mean(index_no, 2) = "see（見る）の過去形； のこぎり"

        index_no = 218
        file_name(index_no, 1) = "lore.wav"
        spell(index_no, 1) = "lore"
        spell_mark_start(index_no, 1) = 1
        ' lore copies sore's numbers: spelling start 1, length 3, and phonetic start 1, length 2.
        spell_mark_length(index_no, 1) = 3
        phonetic(index_no, 1) = "lɔɚ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "伝承，知識"
        file_name(index_no, 2) = "law.wav"
        spell(index_no, 2) = "law"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "lɔː"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "au.bmp"
        mean(index_no, 2) = "法，法律"

        index_no = 219
        file_name(index_no, 1) = "fur.wav"
        spell(index_no, 1) = "fur"
        ' fur occurs in rows 219, 227 and 229 with the same values each time, in slot 1 here, slot
        ' 2 in row 227 and slot 1 again in row 229.
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "fɚː"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ir.bmp"
        mean(index_no, 1) = "毛皮"
        file_name(index_no, 2) = "far.wav"
        spell(index_no, 2) = "far"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "f@ɚ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "遠い，遠くへ"

        index_no = 220
        file_name(index_no, 1) = "hurt.wav"
        spell(index_no, 1) = "hurt"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        ' Row 220 is the third row that starts with hurt. Its partner hart marks "ar" and "@ɚ"
        ' with two-character spans, unlike hat and hut.
        phonetic(index_no, 1) = "hɚːt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ir.bmp"
        mean(index_no, 1) = "傷(つける)，けが(をさせる)，痛む"
        file_name(index_no, 2) = "hart.wav"
        spell(index_no, 2) = "hart"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "h@ɚt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "（5 歳以上の）赤シカの雄"

        index_no = 221
        file_name(index_no, 1) = "firm.wav"
        spell(index_no, 1) = "firm"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "fɚːm"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ir.bmp"
        ' firm's gloss has two sense groups split by a full-width semicolon, and its second group
        ' uses a half-width comma.
        mean(index_no, 1) = "堅い，堅固な； 商会, 会社"
        file_name(index_no, 2) = "farm.wav"
        spell(index_no, 2) = "farm"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "f@ɚm"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "農場，農園，飼養場"

        index_no = 222
        file_name(index_no, 1) = "stir.wav"
        spell(index_no, 1) = "stir"
        ' Rows 222, 225 and 228 pair stir, star and stair with each other in turn. Each of the
        ' three words therefore appears in two rows, always with the same spans.
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "stɚː"
        ' In stir both spans start at 2, since "st" is two letters and also two symbols.
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ir.bmp"
        mean(index_no, 1) = "かき混ぜる，かき混ぜること"
        file_name(index_no, 2) = "star.wav"
        spell(index_no, 2) = "star"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "st@ɚ"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "星，スター，花形の"

        index_no = 223
        file_name(index_no, 1) = "port.wav"
        spell(index_no, 1) = "port"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "pɔɚt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "港"
        ' part repeats row 198 exactly, now in slot 2 instead of slot 1.
        file_name(index_no, 2) = "part.wav"
        spell(index_no, 2) = "part"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "p@ɚt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "部分，要素，役割，分ける"

        index_no = 224
        file_name(index_no, 1) = "pork.wav"
        spell(index_no, 1) = "pork"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "pɔɚk"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "豚肉"
        file_name(index_no, 2) = "park.wav"
        spell(index_no, 2) = "park"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        ' park and pork mark "ar" and "or" with the same numbers. Their phonetic spans, "@ɚ" and
        ' "ɔɚ", also share start 1 and length 2.
        phonetic(index_no, 2) = "p@ɚk"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "o.bmp"
        mean(index_no, 2) = "公園，駐車場，駐車する"

        index_no = 225
        file_name(index_no, 1) = "star.wav"
        spell(index_no, 1) = "star"
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "st@ɚ"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "o.bmp"
        mean(index_no, 1) = "星，スター，花形の"
        file_name(index_no, 2) = "stair.wav"
        spell(index_no, 2) = "stair"
        spell_mark_start(index_no, 2) = 2
        ' stair marks three letters from start 2, giving "air". Its phonetic span covers two
        ' symbols, "eɚ", from the same start.
        spell_mark_length(index_no, 2) = 3
        phonetic(index_no, 2) = "steɚ"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "air.bmp"
        mean(index_no, 2) = "階段"

        index_no = 226
        file_name(index_no, 1) = "shirt.wav"
        spell(index_no, 1) = "shirt"
        ' shirt starts its spelling span at 2 to skip "sh", but its phonetic span at 1, since "ʃ"
        ' is one symbol. short in slot 2 uses the same numbers.
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "ʃɚːt"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ir.bmp"
        mean(index_no, 1) = "ワイシャツ，シャツ，下着"
        file_name(index_no, 2) = "short.wav"
        spell(index_no, 2) = "short"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "ʃɔɚt"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "au.bmp"
        mean(index_no, 2) = "短い"

        index_no = 227
        file_name(index_no, 1) = "fair.wav"
        spell(index_no, 1) = "fair"
        spell_mark_start(index_no, 1) = 1
        ' fair marks "air" with start 1 and length 3. fur marks "ur" with length 2, so span
        ' lengths can differ within a row.
        spell_mark_length(index_no, 1) = 3
        phonetic(index_no, 1) = "feɚ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "air.bmp"
        mean(index_no, 1) = "公正な，公平な； 品評会，定期市"
        file_name(index_no, 2) = "fur.wav"
        spell(index_no, 2) = "fur"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "fɚː"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ir.bmp"
        mean(index_no, 2) = "毛皮"

        index_no = 228
        ' Row 228 puts stair in slot 1 with the values it had in slot 2 of row 225. Moving a word
        ' between slots does not change its numbers.
        file_name(index_no, 1) = "stair.wav"
        spell(index_no, 1) = "stair"
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 3
        phonetic(index_no, 1) = "steɚ"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "air.bmp"
        mean(index_no, 1) = "階段"
        file_name(index_no, 2) = "stir.wav"
        spell(index_no, 2) = "stir"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "stɚː"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ir.bmp"
        mean(index_no, 2) = "かき混ぜる，かき混ぜること"

        index_no = 229
        file_name(index_no, 1) = "fur.wav"
        spell(index_no, 1) = "fur"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "fɚː"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ir.bmp"
        mean(index_no, 1) = "毛皮"
        file_name(index_no, 2) = "fear.wav"
        spell(index_no, 2) = "fear"
        spell_mark_start(index_no, 2) = 1
        ' fear marks "ear" with start 1 and length 3, the same numbers as tear and near.
        spell_mark_length(index_no, 2) = 3
        phonetic(index_no, 2) = "fɪɚ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ear.bmp"
        mean(index_no, 2) = "恐れ，恐怖，不安，恐れる"

        index_no = 230
        file_name(index_no, 1) = "ear.wav"
        spell(index_no, 1) = "ear"
        ' ear and air start both spans at 0, the first character, and the three-letter spelling
        ' span covers the whole word. This is the only row in this method with a zero start.
        spell_mark_start(index_no, 1) = 0
        spell_mark_length(index_no, 1) = 3
        phonetic(index_no, 1) = "ɪɚ"
        phonetic_mark_start(index_no, 1) = 0
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ear.bmp"
        mean(index_no, 1) = "耳，聴覚"
        file_name(index_no, 2) = "air.wav"
        spell(index_no, 2) = "air"
        ' air's spans match ear's: spelling 0/3 and phonetic 0/2. Only the strings, picture and
        ' gloss differ.
        spell_mark_start(index_no, 2) = 0
        spell_mark_length(index_no, 2) = 3
        phonetic(index_no, 2) = "eɚ"
        phonetic_mark_start(index_no, 2) = 0
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "air.bmp"
        mean(index_no, 2) = "空気"

        index_no = 231
        file_name(index_no, 1) = "fear.wav"
        spell(index_no, 1) = "fear"
        ' Rows 231 to 233 (fear/fair, hear/hair, rear/rare) use spelling 1/3 and phonetic 1/2 in
        ' every slot. They contrast "ear" with "air" by picture and symbols, not by numbers.
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 3
        phonetic(index_no, 1) = "fɪɚ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ear.bmp"
        mean(index_no, 1) = "恐れ，恐怖，不安，恐れる"
        file_name(index_no, 2) = "fair.wav"
        spell(index_no, 2) = "fair"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 3
        phonetic(index_no, 2) = "feɚ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "air.bmp"
        mean(index_no, 2) = "公正な，公平な； 品評会，定期市"

        index_no = 232
        file_name(index_no, 1) = "hear.wav"
        spell(index_no, 1) = "hear"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 3
        phonetic(index_no, 1) = "hɪɚ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ear.bmp"
        mean(index_no, 1) = "聞こえる"
        file_name(index_no, 2) = "hair.wav"
        spell(index_no, 2) = "hair"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 3
        phonetic(index_no, 2) = "heɚ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "air.bmp"
        mean(index_no, 2) = "毛，髪"

        index_no = 233
        file_name(index_no, 1) = "rear.wav"
        spell(index_no, 1) = "rear"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 3
        phonetic(index_no, 1) = "rɪɚ"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "ear.bmp"
        mean(index_no, 1) = "後ろ，後部"
        file_name(index_no, 2) = "rare.wav"
        spell(index_no, 2) = "rare"
        spell_mark_start(index_no, 2) = 1
        ' rare marks "are", start 1 and length 3. Its final "e" is inside the span, so, like sore,
        ' it has no last_e.
        spell_mark_length(index_no, 2) = 3
        phonetic(index_no, 2) = "reɚ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "air.bmp"
        mean(index_no, 2) = "まれな，珍しい； （ステーキが）生焼けの"

        index_no = 234
        ' woad and wood both mark "oa" or "oo" with length 2. wood's phonetic span is one symbol,
        ' "ʊ", while woad's is two, "oʊ".
        file_name(index_no, 1) = "woad.wav"
        spell(index_no, 1) = "woad"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "woʊd"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "oe.bmp"
        mean(index_no, 1) = "[植]ホソバタイセイ（の青色染料）"
        file_name(index_no, 2) = "wood.wav"
        spell(index_no, 2) = "wood"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "wʊd"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 1
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "oo.bmp"
        mean(index_no, 2) = "材木，木材，森"

        index_no = 235
        file_name(index_no, 1) = "saw.wav"
        spell(index_no, 1) = "saw"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "sɔː"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "see（見る）の過去形； のこぎり"
        file_name(index_no, 2) = "sue.wav"
        spell(index_no, 2) = "sue"
        ' sue marks "ue" with start 1 and length 2 and uses "ue.bmp". Like sore and rare, it ends
        ' in "e" but sets no last_e.
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "suː"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ue.bmp"
        mean(index_no, 2) = "訴える，訴訟を起こす"

        index_no = 236
        file_name(index_no, 1) = "spawn.wav"
        spell(index_no, 1) = "spawn"
        ' spawn and spoon both start at 2 in every span, because "sp" is two letters and two
        ' symbols.
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "spɔːn"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "（魚･カエル･貝･エビなどの）卵"
        file_name(index_no, 2) = "spoon.wav"
        spell(index_no, 2) = "spoon"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "spuːn"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ue.bmp"
        mean(index_no, 2) = "スプーン，さじ"

        index_no = 237
        file_name(index_no, 1) = "maw.wav"
        spell(index_no, 1) = "maw"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "mɔː"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "動物の胃"
        file_name(index_no, 2) = "mow.wav"
        spell(index_no, 2) = "mow"
        spell_mark_start(index_no, 2) = 1
        ' mow marks "ow" with the same numbers as maw's "aw". The pictures, "au.bmp" against
        ' "oe.bmp", carry the difference.
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "moʊ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "oe.bmp"
        mean(index_no, 2) = "（草･麦などを）刈る，刈り取る"

        index_no = 238
        file_name(index_no, 1) = "drawn.wav"
        spell(index_no, 1) = "drawn"
        ' drawn and drown start at 2 to skip "dr", which is two letters and two symbols, so the
        ' spelling and phonetic starts agree.
        spell_mark_start(index_no, 1) = 2
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "drɔːn"
        phonetic_mark_start(index_no, 1) = 2
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "draw（引く）の過去分詞"
        file_name(index_no, 2) = "drown.wav"
        spell(index_no, 2) = "drown"
        spell_mark_start(index_no, 2) = 2
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "dr@ʊn"
        phonetic_mark_start(index_no, 2) = 2
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ou.bmp"
        mean(index_no, 2) = "溺死する，溺死させる"

        ' Row 239 is the last block, so index_no stays at 239 after the method. Its slot 2 repeats
        ' cow from row 216 unchanged.
        index_no = 239
        file_name(index_no, 1) = "caw.wav"
        spell(index_no, 1) = "caw"
        spell_mark_start(index_no, 1) = 1
        spell_mark_length(index_no, 1) = 2
        phonetic(index_no, 1) = "kɔː"
        phonetic_mark_start(index_no, 1) = 1
        phonetic_mark_length(index_no, 1) = 2
        hint(index_no, 1) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 1) = "au.bmp"
        mean(index_no, 1) = "（カラスの）カーカーいう鳴き声"
        file_name(index_no, 2) = "cow.wav"
        spell(index_no, 2) = "cow"
        spell_mark_start(index_no, 2) = 1
        spell_mark_length(index_no, 2) = 2
        phonetic(index_no, 2) = "k@ʊ"
        phonetic_mark_start(index_no, 2) = 1
        phonetic_mark_length(index_no, 2) = 2
        hint(index_no, 2) = "口形：　　　　　　　　　　"
        mouth_image(index_no, 2) = "ou.bmp"
        mean(index_no, 2) = "雌牛，乳牛"
    End Sub 'set_sound_inf_st7


End Class
