''' <summary>
''' Dialog that checks a license key against nine fixed accepted values. On load, a stored key from
''' that list makes the form read-only, with a single OK button. Otherwise Button2 checks the typed
''' key against the same list, saves it, clears p_license_ng and closes.
''' </summary>
Public Class LIS_Form

    ''' <summary>
    ''' One MSG_Form instance is reused for both results, with p_msg set just before each
    ''' ShowDialog.
    ''' </summary>
    Dim ChildForm As New MSG_Form

    Private Sub LIS_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If My.Settings.license_key = "LICENSE_KEY_01" Or My.Settings.license_key = "LICENSE_KEY_02" _
            Or My.Settings.license_key = "LICENSE_KEY_03" Or My.Settings.license_key = "LICENSE_KEY_04" _
             Or My.Settings.license_key = "LICENSE_KEY_05" Or My.Settings.license_key = "LICENSE_KEY_06" _
             Or My.Settings.license_key = "LICENSE_KEY_07" Or My.Settings.license_key = "LICENSE_KEY_08" _
             Or My.Settings.license_key = "LICENSE_KEY_09" Then

            Me.Label2.Text = "ライセンスキーは登録済みです．"
            Me.TextBox1.Text = My.Settings.license_key
            Me.TextBox1.Enabled = False
            Me.Button2.Visible = False
            Me.Button1.Text = "OK"

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Must stay identical to the list in LIS_Form_Load.
        If Me.TextBox1.Text = "LICENSE_KEY_01" Or Me.TextBox1.Text = "LICENSE_KEY_02" _
            Or Me.TextBox1.Text = "LICENSE_KEY_03" Or Me.TextBox1.Text = "LICENSE_KEY_04" _
            Or Me.TextBox1.Text = "LICENSE_KEY_05" Or Me.TextBox1.Text = "LICENSE_KEY_06" _
            Or Me.TextBox1.Text = "LICENSE_KEY_07" Or Me.TextBox1.Text = "LICENSE_KEY_08" _
            Or Me.TextBox1.Text = "LICENSE_KEY_09" Then

            My.Settings.license_key = Me.TextBox1.Text

            p_license_ng = False

            p_msg = "ライセンス登録が完了しました．"
            Me.ChildForm.ShowDialog()

            ' Runs only after the modal message is dismissed.
            Me.Close()

        Else

            ' The form stays open so another key can be tried.
            p_msg = "正しいライセンスキーを入力してください．"
            Me.ChildForm.ShowDialog()

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        System.Diagnostics.Process.Start("http://www.minato-soft.example/product.html")

    End Sub

End Class
