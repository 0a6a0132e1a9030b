' Handles the buttons of a score form built around a grid of text boxes. Each box is named TextBox
' plus a two-digit row (01 to 11 for stages, 12 for the total row) and a column digit from 1 to 5,
' and TextBox2 to TextBox4 hold the overall totals. Three handlers reset different subsets of the
' grid to "0" or empty, and one empties the TextBox1 log. Another formats every row into a
' fixed-width text report and puts it at the top of TextBox1. The last two open Option_Form
' modally after setting the shared p_where_from value, which differs per button.
Partial Public Class score
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Buffer the report is built in; Button4_Click reassigns it at the start of each click, so no
    ''' text carries over from one report to the next.
    ''' </summary>
    Private w_memo As String

    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Full reset: columns 1 and 5 go back to "0", and columns 2, 3 and 4 become empty. It is the
    ''' only handler here that clears column 4 and the totals in TextBox2 to TextBox4.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'テキストボックスのクリア

        TextBox011.Text = "0"
        TextBox021.Text = "0"
        TextBox031.Text = "0"
        TextBox041.Text = "0"
        TextBox051.Text = "0"
        TextBox061.Text = "0"
        TextBox071.Text = "0"
        TextBox081.Text = "0"
        TextBox091.Text = "0"
        TextBox101.Text = "0"
        TextBox111.Text = "0"
        TextBox121.Text = "0"

        TextBox012.Text = ""
        TextBox022.Text = ""
        TextBox032.Text = ""
        TextBox042.Text = ""
        TextBox052.Text = ""
        TextBox062.Text = ""
        TextBox072.Text = ""
        TextBox082.Text = ""
        TextBox092.Text = ""
        TextBox102.Text = ""
        TextBox112.Text = ""
        TextBox122.Text = ""

        TextBox013.Text = ""
        TextBox023.Text = ""
        TextBox033.Text = ""
        TextBox043.Text = ""
        TextBox053.Text = ""
        TextBox063.Text = ""
        TextBox073.Text = ""
        TextBox083.Text = ""
        TextBox093.Text = ""
        TextBox103.Text = ""
        TextBox113.Text = ""
        TextBox123.Text = ""

        TextBox014.Text = ""
        TextBox024.Text = ""
        TextBox034.Text = ""
        TextBox044.Text = ""
        TextBox054.Text = ""
        TextBox064.Text = ""
        TextBox074.Text = ""
        TextBox084.Text = ""
        TextBox094.Text = ""
        TextBox104.Text = ""
        TextBox114.Text = ""
        TextBox124.Text = ""

        TextBox015.Text = "0"
        TextBox025.Text = "0"
        TextBox035.Text = "0"
        TextBox045.Text = "0"
        TextBox055.Text = "0"
        TextBox065.Text = "0"
        TextBox075.Text = "0"
        TextBox085.Text = "0"
        TextBox095.Text = "0"
        TextBox105.Text = "0"
        TextBox115.Text = "0"
        TextBox125.Text = "0"

        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = "0"

    End Sub

    ''' <summary>
    ''' Each row reads its columns in the order 1, 2, 5, 3, 4, following the header rather than the
    ''' box numbering.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'トレーニング状況をレポートする
        w_memo = vbNewLine + "------------[ トレーニング状況 " + Label2.Text + " ]------------" + vbNewLine
        w_memo = w_memo + "ステージ 自己ベスト・更新日  直近スコア・更新日   累計時間" + vbNewLine

        ' The row label is always six characters, so "     1" and "    10" line up. PadLeft only
        ' adds spaces and never trims: "85" padded to 9 becomes seven spaces then 85, but a value
        ' longer than its width pushes the rest of the row to the right.
        w_memo = w_memo + "     1" + TextBox011.Text.PadLeft(9) + TextBox012.Text.PadLeft(12) + TextBox015.Text.PadLeft(6)
        ' Column 4 is added unpadded at the end of the row, so its length cannot shift any other
        ' column.
        w_memo = w_memo + TextBox013.Text.PadLeft(12) + "  " + TextBox014.Text + vbNewLine
        w_memo = w_memo + "     2" + TextBox021.Text.PadLeft(9) + TextBox022.Text.PadLeft(12) + TextBox025.Text.PadLeft(6)
        w_memo = w_memo + TextBox023.Text.PadLeft(12) + "  " + TextBox024.Text + vbNewLine
        w_memo = w_memo + "     3" + TextBox031.Text.PadLeft(9) + TextBox032.Text.PadLeft(12) + TextBox035.Text.PadLeft(6)
        w_memo = w_memo + TextBox033.Text.PadLeft(12) + "  " + TextBox034.Text + vbNewLine
        w_memo = w_memo + "     4" + TextBox041.Text.PadLeft(9) + TextBox042.Text.PadLeft(12) + TextBox045.Text.PadLeft(6)
        w_memo = w_memo + TextBox043.Text.PadLeft(12) + "  " + TextBox044.Text + vbNewLine
        w_memo = w_memo + "     5" + TextBox051.Text.PadLeft(9) + TextBox052.Text.PadLeft(12) + TextBox055.Text.PadLeft(6)
        w_memo = w_memo + TextBox053.Text.PadLeft(12) + "  " + TextBox054.Text + vbNewLine
        w_memo = w_memo + "     6" + TextBox061.Text.PadLeft(9) + TextBox062.Text.PadLeft(12) + TextBox065.Text.PadLeft(6)
        w_memo = w_memo + TextBox063.Text.PadLeft(12) + "  " + TextBox064.Text + vbNewLine
        w_memo = w_memo + "     7" + TextBox071.Text.PadLeft(9) + TextBox072.Text.PadLeft(12) + TextBox075.Text.PadLeft(6)
        w_memo = w_memo + TextBox073.Text.PadLeft(12) + "  " + TextBox074.Text + vbNewLine
        w_memo = w_memo + "     8" + TextBox081.Text.PadLeft(9) + TextBox082.Text.PadLeft(12) + TextBox085.Text.PadLeft(6)
        w_memo = w_memo + TextBox083.Text.PadLeft(12) + "  " + TextBox084.Text + vbNewLine
        w_memo = w_memo + "     9" + TextBox091.Text.PadLeft(9) + TextBox092.Text.PadLeft(12) + TextBox095.Text.PadLeft(6)
        w_memo = w_memo + TextBox093.Text.PadLeft(12) + "  " + TextBox094.Text + vbNewLine
        w_memo = w_memo + "    10" + TextBox101.Text.PadLeft(9) + TextBox102.Text.PadLeft(12) + TextBox105.Text.PadLeft(6)
        w_memo = w_memo + TextBox103.Text.PadLeft(12) + "  " + TextBox104.Text + vbNewLine
        w_memo = w_memo + "    11" + TextBox111.Text.PadLeft(9) + TextBox112.Text.PadLeft(12) + TextBox115.Text.PadLeft(6)
        w_memo = w_memo + TextBox113.Text.PadLeft(12) + "  " + TextBox114.Text + vbNewLine
        ' Row 12 carries the total row under the label 総合 instead of a stage number.
        w_memo = w_memo + "  総合" + TextBox121.Text.PadLeft(9) + TextBox122.Text.PadLeft(12) + TextBox125.Text.PadLeft(6)
        w_memo = w_memo + TextBox123.Text.PadLeft(12) + "  " + TextBox124.Text + vbNewLine

        ' On this line PadRight(13) only adds trailing spaces. On the next line it fixes where the
        ' day-count label starts: "5:00" becomes 13 characters before the label is appended.
        w_memo = w_memo + "当日トレーニング時間　：" + TextBox2.Text.PadRight(13) + vbNewLine
        w_memo = w_memo + "トレーニング時間総合計：" + TextBox3.Text.PadRight(13) + "トレーニング日数：" + TextBox4.Text
        w_memo = w_memo + vbNewLine

        w_memo = w_memo + "---------------------------------------------------------------"
        w_memo = w_memo + vbNewLine

        ' The new report is prepended, so the newest appears at the top and earlier reports stay
        ' below it; Button6 is the handler here that empties the log.
        TextBox1.Text = w_memo + TextBox1.Text

    End Sub

    ''' <summary>
    ''' Clears only columns 1 and 2 of each row; columns 3 to 5 and the totals below the grid keep
    ''' their values.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'スコア　クリア

        TextBox011.Text = "0"
        TextBox021.Text = "0"
        TextBox031.Text = "0"
        TextBox041.Text = "0"
        TextBox051.Text = "0"
        TextBox061.Text = "0"
        TextBox071.Text = "0"
        TextBox081.Text = "0"
        TextBox091.Text = "0"
        TextBox101.Text = "0"
        TextBox111.Text = "0"
        TextBox121.Text = "0"

        TextBox012.Text = ""
        TextBox022.Text = ""
        TextBox032.Text = ""
        TextBox042.Text = ""
        TextBox052.Text = ""
        TextBox062.Text = ""
        TextBox072.Text = ""
        TextBox082.Text = ""
        TextBox092.Text = ""
        TextBox102.Text = ""
        TextBox112.Text = ""
        TextBox122.Text = ""

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'トレーニング状況　クリア

        TextBox1.Text = ""

    End Sub

    ''' <summary>
    ''' Clears columns 3 and 5 only, leaving columns 1, 2 and 4 and the totals untouched.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'トレーニング時間クリア

        TextBox013.Text = ""
        TextBox023.Text = ""
        TextBox033.Text = ""
        TextBox043.Text = ""
        TextBox053.Text = ""
        TextBox063.Text = ""
        TextBox073.Text = ""
        TextBox083.Text = ""
        TextBox093.Text = ""
        TextBox103.Text = ""
        TextBox113.Text = ""
        TextBox123.Text = ""

        TextBox015.Text = "0"
        TextBox025.Text = "0"
        TextBox035.Text = "0"
        TextBox045.Text = "0"
        TextBox055.Text = "0"
        TextBox065.Text = "0"
        TextBox075.Text = "0"
        TextBox085.Text = "0"
        TextBox095.Text = "0"
        TextBox105.Text = "0"
        TextBox115.Text = "0"
        TextBox125.Text = "0"

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        '当日分トレーニング　クリア

        Dim Option_Form1 As New Option_Form()

        ' Set before ShowDialog so the value is already in place while the modal dialog runs. This
        ' button uses "clear", while Button9 uses "MGT" for the same dialog.
        p_where_from = "clear"

        Option_Form1.ShowDialog()
        ' ShowDialog does not dispose the form when it closes, so Dispose releases it once the
        ' dialog returns.
        Option_Form1.Dispose()


    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'トレーニング記録フォームへ

        Dim Option_Form1 As New Option_Form()

        ' Same dialog as Button8_Click, differing only in this value.
        p_where_from = "MGT"

        Option_Form1.ShowDialog()
        Option_Form1.Dispose()

    End Sub
End Class
