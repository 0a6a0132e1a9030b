''' <summary>
''' Holds application-wide state as Public module fields, which every form can read and write
''' without qualification. The fields cover option settings, time limits, stop and close flags, the
''' last question's display data, a review table and message text. MSG_Form copies p_msg into its
''' label on Load, so callers set p_msg before opening that form. Until code assigns them, the
''' fields hold their type defaults: Nothing, 0 or False.
''' </summary>
Module Module1
    Public p_stage As String '現在選択されている利用者項目をvegadb.text1に保存。
    Public p_course As String '現在選択されている教材名をvegadb.text1に書き出して、OKボタンによる選択を判断する
    ''' <summary>
    ''' Every field here is shared, so one assignment is seen at once by all forms, with no locking.
    ''' </summary>
    Public p_stop_flg As Integer 'テスト中止時に1に設定し、タイマー中にこの値をcheckすることでtimerを終了する
    Public p_sec As Int32 '全体の制限時間
    Public p_sec_rem As Integer
    Public p_min As Int32
    Public p_form_closed As Integer '全体終了時にセット開始時にクリア。クリアされていればVegamainを開く。
    Public p_form_reset As Integer '採点後次のステージを始める
    Public p_menu_open As Integer 'フォームを開いた後でメニューを開くとfollowup_formを参照できない
    Public p_license_ng As Boolean 'ライセンスキーNGの時にtrue 
    Public p_stage_final As Boolean 'Vegamainでステージ最終ブロック時にtrue


    '&&&オプション
    Public p_op_voice As String
    Public p_op_double_speed As String
    Public p_op_no_timer As String
    Public p_op_answer As String
    Public p_op_no_check As String
    Public p_op_check_time As Int32
    Public p_op_auto_answer As String
    '自動回答する時間(秒)
    Public p_op_answer_time As Int32
    Public p_op_hint As String
    Public p_op_phonetic As String

    '&&&前の画面の記憶
    Public p_prev_opened As String 'まだ開かれていない時にTrue
    Public p_msg_opened As String
    '最後に表示した時に１０，それ以外は１にセットされている値を連続的に減じていく、１以外の場合は'もは終わり1になったときにpformを表示する
    Public p_review_opened As String
    Public p_prev_terget_sw As Integer
    ''' <summary>
    ''' With an upper bound of 2, each p_prev_* array has three slots, indices 0 through 2.
    ''' </summary>
    Public p_prev_file_name(2) As String '最後に表示した時の問題番号を記憶
    Public p_prev_spell(2) As String '最後に表示した綴りを記憶
    Public p_prev_spell_mark_start(2) As Integer '付加説明を表示する必要のある位置にマークする
    Public p_prev_spell_mark_length(2) As Integer
    Public p_prev_phonetic(2) As String '発音記号を記憶
    Public p_prev_phonetic_mark_start(2) As Integer '位置と長さ
    Public p_prev_phonetic_mark_length(2) As Integer
    Public p_prev_hint(2) As String 'hintを記憶
    Public p_prev_mouth_image(2) As String '口唇画像管理フォルダー名
    Public p_prev_last_e(2) As Integer '最後の文字が「e」でありかつ「e」で終わらない場合にtrue。english_jaは最後に読む自分
    Public p_prev_mean(2) As String 'p_prev_txouteの日本語訳

    '&&&復習の記録
    '次に違う問題に成った時に以下に記憶する
    '進行方向に記憶する。勉強した瞬間が＋になるように設計
    '現在勉強中の問題を復習テストでもう一度勉強予定(1)
    '新たに間違った問題を復習テストではじめて勉強する(2)
    '　　　　　　　　　　　　　　　　　　2が実際の点数に記録される)
    '現在の問題を復習テストで勉強中(初めて勉強した問題でリアルタイムの)
    '勉強していない問題はゼロ、間違って全くの新問題が次に＋１０されている
    '実際の点数のはじめての点数は２０を超えることはない
    Public p_score As Integer '初めての点数
    Public p_prev_score As Integer 'もう一度勉強する点数とcalcurate_scoreで表示しない
    ''' <summary>
    ''' An upper bound of 33 gives 34 rows, indices 0 to 33, and the p_review_* tables below share
    ''' this first bound.
    ''' </summary>
    Public p_review_terget_sw(33) As Integer '仮で0~33でランク
    ''' <summary>
    ''' The first index selects one of 34 rows and the second runs 0 to 2, like p_prev_file_name.
    ''' That gives 34 × 3 = 102 cells per table.
    ''' </summary>
    Public p_review_file_name(33, 2) As String
    Public p_review_spell(33, 2) As String
    Public p_review_spell_mark_start(33, 2) As Integer '(f.c)正答率計算でp_prev_spell_mark_start()と異なる
    Public p_review_spell_mark_length(33, 2) As Integer '(f.c)正答率計算でp_prev_spell_mark_length()と異なる
    Public p_review_phonetic(33, 2) As String '発音記号の管理番号(p_review_phonetic_mark_start()のindex)
    Public p_review_phonetic_mark_start(33, 2) As Integer
    Public p_review_phonetic_mark_length(33, 2) As Integer
    Public p_review_hint(33, 2) As String
    Public p_review_mouth_image(33, 2) As String
    Public p_review_last_e(33, 2) As Integer
    Public p_review_mean(33, 2) As String
    Public p_correct As String 'p_terget_swの文字正答率表示。データベースから読まなかったとき=”－－”
    Public p_fail_count As String '間違った回数表示。同
    Public p_time As String '勉強した順の表示。0を無効とする
    Public p_mean As String
    Public p_target_score As Integer 'form1に渡すことのできる復習点数

    'メッセージ関係
    Public p_msg As String
    Public p_fail_reason As String
    Public p_fail_flg As Boolean 'メッセージルーチンのmsgbox表示に設定

    Public p_score_save As Integer

    Public p_auto_option As Boolean
    Public p_where_from As String
    ''' <summary>
    ''' These Integer width and height pairs have the same type as Control.Width and Control.Height,
    ''' so they can be assigned to a form's size without conversion.
    ''' </summary>
    Public p_mdi_Width As Integer
    Public p_mdi_Height As Integer
    Public p_select_Width As Integer
    Public p_select_Height As Integer
    Public p_Form1_Width As Integer
    Public p_Form1_Height As Integer
End Module
