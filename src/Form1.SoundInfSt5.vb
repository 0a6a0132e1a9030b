Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills records 63 to 103 of the word-pair tables. Each record is one pair: slot 1 holds the
    ''' word with the sound being practised and slot 2 holds the similar word it is contrasted with.
    ''' Every assignment reads index_no, so each block must set index_no before its own rows. A
    ''' block without that line would overwrite the record before it.
    ''' </summary>
    Sub set_sound_inf_st5()
        '******************* data of 63-103 *********************
        'set data
        '        set the file name
        '        set the spell
        '        set the number of the mark's first letter
        '        set the length of the mark's letter
        '        set the phonetic
        '        set the number of the mark's first letter
        '        set the length of the mark's letter
        '        set the hint
        '        set the mean off the word

        index_no = 63  '       number  of record

        ' In every row the file name is the spelling plus ".wav", so a change to the spelling
        ' needs the same change here.
        file_name(index_no, 1) = "mouth.wav"   '       set the file name
        spell(index_no, 1) = "mouth"          '        set the spell
        ' The mark offsets count from 0. In "mouth", m=0, o=1, u=2, t=3, h=4, so start 3 with
        ' length 2 marks "th".
        spell_mark_start(index_no, 1) = 3     '        set the number of the mark's first letter
        ' The spelling mark covers every letter that makes the sound, so "th" takes 2 even though
        ' the phonetic mark below takes 1.
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        ' Each character of this string takes one index position, including "@". Here m=0, @=1,
        ' ʊ=2, θ=3.
        phonetic(index_no, 1) = "m@ʊθ"        '        set the phonetic
        ' The phonetic offset is counted in this string, not in the spelling. The two agree here
        ' only because both words have 3 characters before the mark.
        phonetic_mark_start(index_no, 1) = 3  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "口"               'set the mean off the word

        file_name(index_no, 2) = "mouse.wav" '   set the file name
        spell(index_no, 2) = "mouse"           '  set the spell
        ' In "mouse", m=0, o=1, u=2, s=3. Start 3 with length 1 marks the "s" and leaves the final
        ' "e" unmarked.
        spell_mark_start(index_no, 2) = 3      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "m@ʊs"        '  set the phonetic
        ' In "m@ʊs", the s is at 3, the same position as θ in "m@ʊθ". The two words of the pair
        ' line up sound for sound.
        phonetic_mark_start(index_no, 2) = 3   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        ' The hint goes with the marked sound, not with the word. Every s or z row in this method
        ' uses this exact string, and every θ or ð row uses the string in slot 1. New rows should
        ' copy the string exactly.
        hint(index_no, 2) = "舌先を口内の前方に配置"  '      set the hint
        mean(index_no, 2) = "ネズミ"           '     set the mean off the word

        ' From here to record 68 the sound starts the word, so every offset is 0.
        index_no = 64     '   number  of record

        file_name(index_no, 1) = "think.wav"   '       set the file name
        spell(index_no, 1) = "think"          '        set the spell
        ' Start 0 is the first letter. Length 2 covers "t" and "h".
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        ' A single symbol replaces two spelled letters, so the phonetic length stays 1 while the
        ' spelling length is 2.
        phonetic(index_no, 1) = "θɪŋk"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "思う，考える"               'set the mean off the word

        file_name(index_no, 2) = "sink.wav" '   set the file name
        spell(index_no, 2) = "sink"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        ' The "s" of "sink" is one letter, so the spelling length drops to 1 while the start stays
        ' 0.
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "sɪŋk"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の前方に配置"  '      set the hint
        mean(index_no, 2) = "沈む，（台所などの）流し"           '     set the mean off the word

        index_no = 65   '       number  of record

        file_name(index_no, 1) = "thick.wav"   '       set the file name
        spell(index_no, 1) = "thick"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        phonetic(index_no, 1) = "θɪk"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "厚い，濃い，厚く，濃く"               'set the mean off the word

        file_name(index_no, 2) = "sick.wav" '   set the file name
        spell(index_no, 2) = "sick"          '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1     '  set the length of the mark's letter
        phonetic(index_no, 2) = "sɪk"         ' set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の前方に配置"  '      set the hint
        mean(index_no, 2) = "病気の"           '     set the mean off the word


        index_no = 66    '  number  of record

        file_name(index_no, 1) = "thing.wav"   '       set the file name
        spell(index_no, 1) = "thing"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        phonetic(index_no, 1) = "θɪŋ"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "（有形の）物，（無形の）こと"               'set the mean off the word

        file_name(index_no, 2) = "sing.wav" '   set the file name
        spell(index_no, 2) = "sing"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1     '  set the length of the mark's letter
        phonetic(index_no, 2) = "sɪŋ"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の前方に配置"  '      set the hint
        mean(index_no, 2) = "歌う，鳴く"           '     set the mean off the word

        ' The pair members differ in spelling beyond the marked letters ("thole" and "soul"). Only
        ' the marked span is meant to line up, and the offsets of each word are set on their own.
        index_no = 67   '       number  of record

        file_name(index_no, 1) = "thole.wav"   '       set the file name
        spell(index_no, 1) = "thole"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        phonetic(index_no, 1) = "θoʊl"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "櫂座（かいざ：船のオールを支える支柱）"               'set the mean off the word

        file_name(index_no, 2) = "soul.wav" '   set the file name
        spell(index_no, 2) = "soul"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "soʊl"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の前方に配置"  '      set the hint
        mean(index_no, 2) = "魂，霊魂"           '     set the mean off the word


        index_no = 68    '  number  of record

        ' "thank" appears again in record 70 with the same file and text. A correction here does
        ' not reach that record; it has to be made in both places.
        file_name(index_no, 1) = "thank.wav"   '       set the file name
        spell(index_no, 1) = "thank"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        phonetic(index_no, 1) = "θæŋk"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "感謝する，感謝"               'set the mean off the word

        file_name(index_no, 2) = "sank.wav" '   set the file name
        spell(index_no, 2) = "sank"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "sæŋk"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の前方に配置"  '      set the hint
        ' This meaning names "sink" by spelling, so it depends on the spelling in record 64.
        mean(index_no, 2) = "sink（沈む）の過去形"           '     set the mean off the word


        index_no = 69    '  number  of record

        ' The sound ends the word here. In "faith", f=0, a=1, i=2, t=3, h=4, so start 3 with
        ' length 2 marks "th".
        file_name(index_no, 1) = "faith.wav"   '       set the file name
        spell(index_no, 1) = "faith"          '        set the spell
        spell_mark_start(index_no, 1) = 3     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        phonetic(index_no, 1) = "feɪθ"        '        set the phonetic
        ' In "feɪθ", f=0, e=1, ɪ=2, θ=3. The diphthong takes two positions, which is why θ sits at
        ' 3.
        phonetic_mark_start(index_no, 1) = 3  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "信頼，信念，信仰"               'set the mean off the word

        file_name(index_no, 2) = "face.wav" '   set the file name
        spell(index_no, 2) = "face"           '  set the spell
        ' In "face", f=0, a=1, c=2. The sound is spelled "c", so start 2 with length 1 marks it
        ' and the final "e" stays unmarked.
        spell_mark_start(index_no, 2) = 2      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "feɪs"        '  set the phonetic
        ' The spelling start is 2 but the phonetic start is 3 ("feɪs": f=0, e=1, ɪ=2, s=3). The
        ' two offsets of one word need not match.
        phonetic_mark_start(index_no, 2) = 3   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の前方に配置"  '      set the hint
        mean(index_no, 2) = "顔"           '     set the mean off the word


        ' Same slot 1 as record 68, now contrasted with t instead of s. The contrast sound alone
        ' picks the slot 2 hint.
        index_no = 70    '  number  of record

        file_name(index_no, 1) = "thank.wav"   '       set the file name
        spell(index_no, 1) = "thank"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        phonetic(index_no, 1) = "θæŋk"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "感謝する，感謝"               'set the mean off the word

        file_name(index_no, 2) = "tank.wav" '   set the file name
        spell(index_no, 2) = "tank"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "tæŋk"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        ' This hint is shared by every t, d, l and n row in this method. That includes slot 1 of
        ' the l/r and n/ŋ records further down.
        hint(index_no, 2) = "舌先を口内の上部に接触"  '      set the hint
        mean(index_no, 2) = "（水･油･ガスなどの）タンク"           '     set the mean off the word


        index_no = 71    '  number  of record

        ' "thought" has 7 letters but "th" is still at 0 with length 2. Later letters do not shift
        ' the mark.
        file_name(index_no, 1) = "thought.wav"   '       set the file name
        spell(index_no, 1) = "thought"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        ' "ː" is a separate character. It sits after the mark here, so the mark is unaffected, but
        ' it does shift offsets when it comes before a mark (see record 76).
        phonetic(index_no, 1) = "θɔːt"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "think（思う）の過去形･過去分詞； 思考，考え"               'set the mean off the word

        file_name(index_no, 2) = "taught.wav" '   set the file name
        spell(index_no, 2) = "taught"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "tɔːt"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の上部に接触"  '      set the hint
        ' This meaning names "teach" by spelling, which is not a record in this method.
        mean(index_no, 2) = "teach（教える）の過去形･過去分詞"           '     set the mean off the word



        index_no = 72    '  number  of record

        file_name(index_no, 1) = "math.wav"   '       set the file name
        spell(index_no, 1) = "math"          '        set the spell
        ' In "math", m=0, a=1, t=2, h=3, so start 2 with length 2 marks "th".
        spell_mark_start(index_no, 1) = 2     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        phonetic(index_no, 1) = "mæθ"        '        set the phonetic
        ' In "mæθ", θ is at 2. "æ" is one character, so the spelling and phonetic starts agree.
        phonetic_mark_start(index_no, 1) = 2  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "数学"               'set the mean off the word

        file_name(index_no, 2) = "mat.wav" '   set the file name
        spell(index_no, 2) = "mat"           '  set the spell
        spell_mark_start(index_no, 2) = 2      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "mæt"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 2   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の上部に接触"  '      set the hint
        mean(index_no, 2) = "マット，敷物"           '     set the mean off the word


        index_no = 73    '  number  of record

        file_name(index_no, 1) = "both.wav"   '       set the file name
        spell(index_no, 1) = "both"          '        set the spell
        ' In "both", b=0, o=1, t=2, h=3, so the spelling start is 2.
        spell_mark_start(index_no, 1) = 2     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        phonetic(index_no, 1) = "boʊθ"        '        set the phonetic
        ' In "boʊθ", b=0, o=1, ʊ=2, θ=3. The phonetic start is 3, one more than the spelling
        ' start, because "oʊ" takes two positions where the spelling has one "o".
        phonetic_mark_start(index_no, 1) = 3  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "両方の，両方"               'set the mean off the word

        file_name(index_no, 2) = "boat.wav" '   set the file name
        spell(index_no, 2) = "boat"           '  set the spell
        ' In "boat", b=0, o=1, a=2, t=3. The extra "a" puts "t" at 3, level with the phonetic
        ' offset this time.
        spell_mark_start(index_no, 2) = 3      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "boʊt"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 3   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の上部に接触"  '      set the hint
        mean(index_no, 2) = "ボート，船舶"           '     set the mean off the word


        ' From here to record 79 the practised sound is ð. It uses the same tongue hint as θ, and
        ' the contrast is d or z.
        index_no = 74    '  number  of record

        file_name(index_no, 1) = "they.wav"   '       set the file name
        spell(index_no, 1) = "they"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        ' "ð" is one character standing for the two spelled letters "th", the same as θ above.
        phonetic(index_no, 1) = "ðeɪ"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "彼（彼女）ら，それら，人々"               'set the mean off the word

        file_name(index_no, 2) = "day.wav" '   set the file name
        spell(index_no, 2) = "day"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "deɪ"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の上部に接触"  '      set the hint
        mean(index_no, 2) = "日，一日，昼，日中"           '     set the mean off the word


        index_no = 75   '       number  of record

        file_name(index_no, 1) = "then.wav"   '       set the file name
        spell(index_no, 1) = "then"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        phonetic(index_no, 1) = "ðen"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "その時，それから"               'set the mean off the word

        file_name(index_no, 2) = "den.wav" '   set the file name
        spell(index_no, 2) = "den"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "den"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の上部に接触"  '      set the hint
        mean(index_no, 2) = "（野獣の）巣，穴"           '     set the mean off the word


        index_no = 76    '  number  of record

        ' In "breathe", b=0, r=1, e=2, a=3, t=4, h=5, so start 4 with length 2 marks "th" and
        ' leaves the final "e" unmarked.
        file_name(index_no, 1) = "breathe.wav"   '       set the file name
        spell(index_no, 1) = "breathe"          '        set the spell
        spell_mark_start(index_no, 1) = 4     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        ' In "briːð", b=0, r=1, i=2, ː=3, ð=4. The length mark takes its own position, which is
        ' why ð is at 4 and not 3.
        phonetic(index_no, 1) = "briːð"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 4  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "呼吸する"               'set the mean off the word

        file_name(index_no, 2) = "breed.wav" '   set the file name
        spell(index_no, 2) = "breed"           '  set the spell
        ' In "breed", b=0, r=1, e=2, e=3, d=4. The double "e" lines "d" up with the phonetic
        ' offset 4.
        spell_mark_start(index_no, 2) = 4      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "briːd"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 4   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の上部に接触"  '      set the hint
        mean(index_no, 2) = "（動物が子を）産む，（卵を）かえす"           '     set the mean off the word

        index_no = 77     '   number  of record

        file_name(index_no, 1) = "those.wav"   '       set the file name
        spell(index_no, 1) = "those"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        phonetic(index_no, 1) = "ðoʊz"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "that（その，それ）の複数形"               'set the mean off the word

        file_name(index_no, 2) = "doze.wav" '   set the file name
        spell(index_no, 2) = "doze"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "doʊz"        ' set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の上部に接触"  '      set the hint
        mean(index_no, 2) = "居眠りする"           '     set the mean off the word


        ' Slot 1 repeats record 76 word for word, with z as the contrast instead of d. Both copies
        ' have to be kept in step.
        index_no = 78    '  number  of record

        file_name(index_no, 1) = "breathe.wav"   '       set the file name
        spell(index_no, 1) = "breathe"          '        set the spell
        spell_mark_start(index_no, 1) = 4     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        phonetic(index_no, 1) = "briːð"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 4  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "呼吸する"               'set the mean off the word

        file_name(index_no, 2) = "breeze.wav" '   set the file name
        spell(index_no, 2) = "breeze"           '  set the spell
        spell_mark_start(index_no, 2) = 4      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        ' In "briːz", z is at 4 for the same reason as ð in "briːð".
        phonetic(index_no, 2) = "briːz"       '  set the phonetic
        phonetic_mark_start(index_no, 2) = 4   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の前方に配置"  '      set the hint
        mean(index_no, 2) = "そよ風，そよ風が吹く"           '     set the mean off the word


        index_no = 79   '       number  of record

        file_name(index_no, 1) = "scythe.wav"   '       set the file name
        spell(index_no, 1) = "scythe"          '        set the spell
        ' In "scythe", s=0, c=1, y=2, t=3, h=4, so start 3 with length 2 marks "th".
        spell_mark_start(index_no, 1) = 3     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 2    '        set the length of the mark's letter
        ' In "s@ɪð", s=0, @=1, ɪ=2, ð=3. "@" counts as one character, like every other symbol.
        phonetic(index_no, 1) = "s@ɪð"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 3  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を上の前歯の先に接触" '        set the hint
        mean(index_no, 1) = "（長柄の）大鎌（で刈る）"               'set the mean off the word

        file_name(index_no, 2) = "size.wav" '   set the file name
        spell(index_no, 2) = "size"           '  set the spell
        ' In "size", s=0, i=1, z=2. The spelling start is 2 while the phonetic start is 3, because
        ' the vowel takes two phonetic positions against one letter.
        spell_mark_start(index_no, 2) = 2      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "s@ɪz"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 3   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の前方に配置"  '      set the hint
        mean(index_no, 2) = "大きさ，サイズ"           '     set the mean off the word


        ' From here to record 85 the pair is s against ʃ. The s word now sits in slot 1, so the s
        ' hint used in slot 2 above appears in slot 1.
        index_no = 80    '  number  of record

        file_name(index_no, 1) = "seat.wav"   '       set the file name
        spell(index_no, 1) = "seat"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        ' A single "s" gives length 1. Compare "sh" in slot 2, which takes length 2.
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "siːt"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の前方に配置" '        set the hint
        mean(index_no, 1) = "腰かけ，シート，着席させる"               'set the mean off the word

        file_name(index_no, 2) = "sheet.wav" '   set the file name
        spell(index_no, 2) = "sheet"          '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        ' "sh" is two letters for one sound. The spelling length is 2 while the phonetic length
        ' stays 1.
        spell_mark_length(index_no, 2) = 2    '  set the length of the mark's letter
        phonetic(index_no, 2) = "ʃiːt"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        ' This hint is used by every ʃ row and by no other sound in this method.
        hint(index_no, 2) = "舌先を口内の中間に配置"  '      set the hint
        mean(index_no, 2) = "敷布，シーツ，（紙の）１枚，シート"           '     set the mean off the word


        index_no = 81   '       number  of record

        file_name(index_no, 1) = "sign.wav"   '       set the file name
        spell(index_no, 1) = "sign"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        ' In "s@ɪn", the mark at 0 comes before "@", so "@" has no effect on the offsets here.
        phonetic(index_no, 1) = "s@ɪn"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の前方に配置" '        set the hint
        mean(index_no, 1) = "符号，記号，合図，署名する，合図する"               'set the mean off the word

        file_name(index_no, 2) = "shine.wav" '   set the file name
        spell(index_no, 2) = "shine"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 2    '  set the length of the mark's letter
        phonetic(index_no, 2) = "ʃ@ɪn"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の中間に配置"  '      set the hint
        mean(index_no, 2) = "光る，輝き，照らす"           '     set the mean off the word

        index_no = 82     '   number  of record

        file_name(index_no, 1) = "sell.wav"   '       set the file name
        spell(index_no, 1) = "sell"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "sel"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の前方に配置" '        set the hint
        mean(index_no, 1) = "売る"               'set the mean off the word

        file_name(index_no, 2) = "shell.wav" '   set the file name
        spell(index_no, 2) = "shell"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 2    '  set the length of the mark's letter
        phonetic(index_no, 2) = "ʃel"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の中間に配置"  '      set the hint
        mean(index_no, 2) = "貝殻，殻"           '     set the mean off the word


        index_no = 83   '       number  of record

        file_name(index_no, 1) = "sip.wav"   '       set the file name
        spell(index_no, 1) = "sip"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "sɪp"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の前方に配置" '        set the hint
        mean(index_no, 1) = "ちびちび飲む，ひと口"               'set the mean off the word

        file_name(index_no, 2) = "ship.wav" '   set the file name
        spell(index_no, 2) = "ship"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 2    '  set the length of the mark's letter
        phonetic(index_no, 2) = "ʃɪp"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の中間に配置"  '      set the hint
        mean(index_no, 2) = "船，艦，船に積む，乗船する"           '     set the mean off the word


        index_no = 84   '       number  of record

        file_name(index_no, 1) = "sea.wav"   '       set the file name
        spell(index_no, 1) = "sea"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "siː"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の前方に配置" '        set the hint
        mean(index_no, 1) = "海"               'set the mean off the word

        file_name(index_no, 2) = "she.wav" '   set the file name
        spell(index_no, 2) = "she"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 2    '  set the length of the mark's letter
        phonetic(index_no, 2) = "ʃiː"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の中間に配置"  '      set the hint
        mean(index_no, 2) = "彼女"           '     set the mean off the word

        index_no = 85     '   number  of record

        file_name(index_no, 1) = "same.wav"   '       set the file name
        spell(index_no, 1) = "same"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "seɪm"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の前方に配置" '        set the hint
        mean(index_no, 1) = "同じ，同一のもの"               'set the mean off the word

        file_name(index_no, 2) = "shame.wav" '   set the file name
        spell(index_no, 2) = "shame"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 2    '  set the length of the mark's letter
        phonetic(index_no, 2) = "ʃeɪm"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を口内の中間に配置"  '      set the hint
        mean(index_no, 2) = "恥，羞恥心，恥をかかせる"           '     set the mean off the word

        ' From here to record 93 the pair is l against r. Every mark is the first character with
        ' length 1 in both the spelling and the phonetic string.
        index_no = 86     '   number  of record

        file_name(index_no, 1) = "loom.wav"   '       set the file name
        spell(index_no, 1) = "loom"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "luːm"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        ' l uses the same hint string as t, d and n.
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        mean(index_no, 1) = "織機"               'set the mean off the word

        file_name(index_no, 2) = "room.wav" '   set the file name
        spell(index_no, 2) = "room"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "ruːm"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        ' This hint is used by every r row and by no other sound in this method.
        hint(index_no, 2) = "舌先を非接触"  '      set the hint
        mean(index_no, 2) = "部屋"           '     set the mean off the word

        index_no = 87     '   number  of record

        file_name(index_no, 1) = "light.wav"   '       set the file name
        spell(index_no, 1) = "light"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "l@ɪt"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        mean(index_no, 1) = "光，明るさ，明かり； 軽い"               'set the mean off the word

        file_name(index_no, 2) = "right.wav" '   set the file name
        spell(index_no, 2) = "right"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "r@ɪt"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を非接触"  '      set the hint
        mean(index_no, 2) = "正しい，正しく； 右，右の"           '     set the mean off the word

        index_no = 88     '   number  of record

        file_name(index_no, 1) = "lice.wav"   '       set the file name
        spell(index_no, 1) = "lice"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "l@ɪs"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        mean(index_no, 1) = "louse（[昆]シラミ）の複数形"               'set the mean off the word

        file_name(index_no, 2) = "rice.wav" '   set the file name
        spell(index_no, 2) = "rice"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "r@ɪs"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を非接触"  '      set the hint
        mean(index_no, 2) = "米，稲，飯"           '     set the mean off the word


        index_no = 89     '   number  of record

        file_name(index_no, 1) = "lane.wav"   '       set the file name
        spell(index_no, 1) = "lane"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "leɪn"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        mean(index_no, 1) = "小道，路地，車線，航路"               'set the mean off the word

        file_name(index_no, 2) = "rain.wav" '   set the file name
        spell(index_no, 2) = "rain"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "reɪn"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を非接触"  '      set the hint
        mean(index_no, 2) = "雨，雨が降る"           '     set the mean off the word

        index_no = 90     '   number  of record

        file_name(index_no, 1) = "lead.wav"   '       set the file name
        spell(index_no, 1) = "lead"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "liːd"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        mean(index_no, 1) = "導く，先頭，（競技などで）リード"               'set the mean off the word

        ' "read" has more than one pronunciation. The phonetic "riːd" fixes which one this record
        ' teaches, and the audio file should match it.
        file_name(index_no, 2) = "read.wav" '   set the file name
        spell(index_no, 2) = "read"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "riːd"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を非接触"  '      set the hint
        mean(index_no, 2) = "読む"           '     set the mean off the word


        index_no = 91     '   number  of record
        file_name(index_no, 1) = "late.wav"   '       set the file name
        spell(index_no, 1) = "late"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "leɪt"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        mean(index_no, 1) = "おそい，遅れた，最近の"               'set the mean off the word

        file_name(index_no, 2) = "rate.wav" '   set the file name
        spell(index_no, 2) = "rate"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "reɪt"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を非接触"  '      set the hint
        mean(index_no, 2) = "割合，率，（価値・価格）を評定する"           '     set the mean off the word


        index_no = 92    '  number  of record

        file_name(index_no, 1) = "locket.wav"   '       set the file name
        spell(index_no, 1) = "locket"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        ' In "l@kɪt", the mark at 0 is unaffected by the "@" after it.
        phonetic(index_no, 1) = "l@kɪt"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        ' "locket" and "rocket" share the same katakana in their meanings, so the bracketed notes
        ' are what tell the two rows apart.
        mean(index_no, 1) = "ロケット（写真等を入れて首飾り等につける小さなケース）"               'set the mean off the word

        file_name(index_no, 2) = "rocket.wav" '   set the file name
        spell(index_no, 2) = "rocket"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "r@kɪt"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を非接触"  '      set the hint
        mean(index_no, 2) = "ロケット（推進装置，飛行体）"           '     set the mean off the word

        index_no = 93    '  number  of record

        file_name(index_no, 1) = "low.wav"   '       set the file name
        spell(index_no, 1) = "low"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "loʊ"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        mean(index_no, 1) = "低い，低く"               'set the mean off the word

        file_name(index_no, 2) = "row.wav" '   set the file name
        spell(index_no, 2) = "row"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        phonetic(index_no, 2) = "roʊ"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌先を非接触"  '      set the hint
        mean(index_no, 2) = "列，並び； 船（ボート）をこぐ"           '     set the mean off the word


        ' From here to record 99 the pair is n against ŋ at the end of the word. Slot 1 marks the
        ' final "n" at 2 with length 1.
        index_no = 94   '       number  of record

        file_name(index_no, 1) = "sun.wav"   '       set the file name
        spell(index_no, 1) = "sun"          '        set the spell
        ' In "sun", s=0, u=1, n=2, so start 2 with length 1 marks "n".
        spell_mark_start(index_no, 1) = 2     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "sʌn"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 2  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        mean(index_no, 1) = "太陽，日光"               'set the mean off the word

        file_name(index_no, 2) = "sung.wav" '   set the file name
        spell(index_no, 2) = "sung"           '  set the spell
        spell_mark_start(index_no, 2) = 2      '  set the number of the mark's first letter
        ' In "sung", s=0, u=1, n=2, g=3, so start 2 with length 2 marks "ng" as one sound.
        spell_mark_length(index_no, 2) = 2    '  set the length of the mark's letter
        phonetic(index_no, 2) = "sʌŋ"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 2   ' set the number of the mark's first letter
        ' "ŋ" is one character for the two spelled letters "ng", so the phonetic length stays 1.
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        ' This hint is used by every ŋ row and by no other sound in this method.
        hint(index_no, 2) = "舌奥を口内の上部に接触"  '      set the hint
        mean(index_no, 2) = "sing（歌う）の過去分詞"           '     set the mean off the word


        index_no = 95    '  number  of record

        file_name(index_no, 1) = "run.wav"   '       set the file name
        spell(index_no, 1) = "run"          '        set the spell
        spell_mark_start(index_no, 1) = 2     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "rʌn"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 2  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        mean(index_no, 1) = "走る，逃げる"               'set the mean off the word

        file_name(index_no, 2) = "rung.wav" '   set the file name
        spell(index_no, 2) = "rung"           '  set the spell
        spell_mark_start(index_no, 2) = 2      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 2    '  set the length of the mark's letter
        phonetic(index_no, 2) = "rʌŋ"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 2   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌奥を口内の上部に接触"  '      set the hint
        ' This meaning names "ring" by spelling, which is not a record in this method.
        mean(index_no, 2) = "ring（鳴る）の過去分詞"           '     set the mean off the word


        index_no = 96    '  number  of record

        file_name(index_no, 1) = "ran.wav"   '       set the file name
        spell(index_no, 1) = "ran"          '        set the spell
        spell_mark_start(index_no, 1) = 2     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "ræn"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 2  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        mean(index_no, 1) = "run（走る）の過去形"               'set the mean off the word

        file_name(index_no, 2) = "rang.wav" '   set the file name
        spell(index_no, 2) = "rang"           '  set the spell
        spell_mark_start(index_no, 2) = 2      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 2    '  set the length of the mark's letter
        phonetic(index_no, 2) = "ræŋ"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 2   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌奥を口内の上部に接触"  '      set the hint
        mean(index_no, 2) = "ring（鳴る）の過去形"           '     set the mean off the word


        index_no = 97    '  number  of record

        file_name(index_no, 1) = "kin.wav"   '       set the file name
        spell(index_no, 1) = "kin"          '        set the spell
        spell_mark_start(index_no, 1) = 2     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "kɪn"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 2  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        mean(index_no, 1) = "親族"               'set the mean off the word

        file_name(index_no, 2) = "king.wav" '   set the file name
        spell(index_no, 2) = "king"           '  set the spell
        spell_mark_start(index_no, 2) = 2      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 2    '  set the length of the mark's letter
        phonetic(index_no, 2) = "kɪŋ"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 2   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌奥を口内の上部に接触"  '      set the hint
        mean(index_no, 2) = "王"           '     set the mean off the word


        index_no = 98    '  number  of record

        file_name(index_no, 1) = "sin.wav"   '       set the file name
        spell(index_no, 1) = "sin"          '        set the spell
        spell_mark_start(index_no, 1) = 2     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "sɪn"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 2  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        mean(index_no, 1) = "（宗教･道徳上の）罪"               'set the mean off the word

        ' "sing" also appears in record 66, where the mark is the "s" at 0 with length 1. Here the
        ' mark is "ng" at 2 with length 2. The same word carries a different mark in each record,
        ' so the offsets cannot be shared between them.
        file_name(index_no, 2) = "sing.wav" '   set the file name
        spell(index_no, 2) = "sing"           '  set the spell
        spell_mark_start(index_no, 2) = 2      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 2    '  set the length of the mark's letter
        phonetic(index_no, 2) = "sɪŋ"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 2   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌奥を口内の上部に接触"  '      set the hint
        mean(index_no, 2) = "歌う，鳴く"           '     set the mean off the word


        index_no = 99    '  number  of record

        file_name(index_no, 1) = "win.wav"   '       set the file name
        spell(index_no, 1) = "win"          '        set the spell
        spell_mark_start(index_no, 1) = 2     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "wɪn"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 2  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌先を口内の上部に接触" '        set the hint
        mean(index_no, 1) = "勝つ"               'set the mean off the word

        file_name(index_no, 2) = "wing.wav" '   set the file name
        spell(index_no, 2) = "wing"           '  set the spell
        spell_mark_start(index_no, 2) = 2      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 2    '  set the length of the mark's letter
        phonetic(index_no, 2) = "wɪŋ"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 2   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 1    '  set the length of the mark's letter
        hint(index_no, 2) = "舌奥を口内の上部に接触"  '      set the hint
        mean(index_no, 2) = "翼"           '     set the mean off the word


        ' From here to record 103 slot 1 starts with the sound j and slot 2 is the same word
        ' without it. The slot 2 word has no sound to mark.
        index_no = 100   '  number  of record

        file_name(index_no, 1) = "year.wav"   '       set the file name
        spell(index_no, 1) = "year"          '        set the spell
        ' The sound is spelled "y", so start 0 with length 1 marks it in the spelling.
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        ' "j" is the phonetic symbol for the spelled "y", at 0 with length 1.
        phonetic(index_no, 1) = "jɪɚ"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        ' This hint is used by every j row and by no other sound in this method.
        hint(index_no, 1) = "舌面と口内の上部を接近" '        set the hint
        mean(index_no, 1) = "年，歳，1年，年度"               'set the mean off the word

        file_name(index_no, 2) = "ear.wav" '   set the file name
        spell(index_no, 2) = "ear"           '  set the spell
        ' Start 0 with length 0 covers no characters. In this group it means the word has no
        ' marked sound; it is not a mark on the first letter.
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 0    '  set the length of the mark's letter
        phonetic(index_no, 2) = "ɪɚ"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        ' The phonetic mark is also length 0, so neither the spelling nor the phonetic string has
        ' a marked span.
        phonetic_mark_length(index_no, 2) = 0    '  set the length of the mark's letter
        ' With nothing marked there is no tongue position to describe, so the hint is an empty
        ' string and not a Japanese hint.
        hint(index_no, 2) = ""  '      set the hint
        mean(index_no, 2) = "耳，聴覚"           '     set the mean off the word


        index_no = 101   '  number  of record

        file_name(index_no, 1) = "yell.wav"   '       set the file name
        spell(index_no, 1) = "yell"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "jel"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌面と口内の上部を接近" '        set the hint
        mean(index_no, 1) = "大声で叫ぶ，エールを送る"               'set the mean off the word

        ' Same pattern as "ear": the contrast word drops the leading sound, so both mark lengths
        ' are 0 and the hint is empty.
        file_name(index_no, 2) = "ell.wav" '   set the file name
        spell(index_no, 2) = "ell"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 0    '  set the length of the mark's letter
        phonetic(index_no, 2) = "el"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 0    '  set the length of the mark's letter
        hint(index_no, 2) = ""  '      set the hint
        ' The meaning is the full-width letter "Ｌ", the name of the letter that "ell" spells.
        mean(index_no, 2) = "Ｌ"           '     set the mean off the word


        index_no = 102   '  number  of record

        file_name(index_no, 1) = "yeast.wav"   '       set the file name
        spell(index_no, 1) = "yeast"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "jiːst"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌面と口内の上部を接近" '        set the hint
        mean(index_no, 1) = "イースト，酵母（菌）"               'set the mean off the word

        ' Same pattern as "ear": length 0 marks and an empty hint, because "east" lacks the
        ' leading "y" sound of "yeast".
        file_name(index_no, 2) = "east.wav" '   set the file name
        spell(index_no, 2) = "east"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 0    '  set the length of the mark's letter
        phonetic(index_no, 2) = "iːst"        '  set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 0    '  set the length of the mark's letter
        hint(index_no, 2) = ""  '      set the hint
        mean(index_no, 2) = "東，東の，東に"           '     set the mean off the word


        ' Last record filled here. It matches the 103 in the header, and record 104 is not set by
        ' this method.
        index_no = 103   '  number  of record

        file_name(index_no, 1) = "yoke.wav"   '       set the file name
        spell(index_no, 1) = "yoke"          '        set the spell
        spell_mark_start(index_no, 1) = 0     '        set the number of the mark's first letter
        spell_mark_length(index_no, 1) = 1    '        set the length of the mark's letter
        phonetic(index_no, 1) = "joʊk"        '        set the phonetic
        phonetic_mark_start(index_no, 1) = 0  '        set the number of the mark's first letter
        phonetic_mark_length(index_no, 1) = 1   '      set the length of the mark's letter
        hint(index_no, 1) = "舌面と口内の上部を接近" '        set the hint
        mean(index_no, 1) = "くびき（牛，馬の首にかける車の横木）"               'set the mean off the word

        ' Same pattern as "ear": "oak" has no marked sound, so both lengths are 0 and the hint is
        ' empty.
        file_name(index_no, 2) = "oak.wav" '   set the file name
        spell(index_no, 2) = "oak"           '  set the spell
        spell_mark_start(index_no, 2) = 0      '  set the number of the mark's first letter
        spell_mark_length(index_no, 2) = 0    '  set the length of the mark's letter
        phonetic(index_no, 2) = "oʊk"        ' set the phonetic
        phonetic_mark_start(index_no, 2) = 0   ' set the number of the mark's first letter
        phonetic_mark_length(index_no, 2) = 0    '  set the length of the mark's letter
        hint(index_no, 2) = ""  '      set the hint
        mean(index_no, 2) = "[植]オーク ，オーク材"           '     set the mean off the word


    End Sub

End Class
