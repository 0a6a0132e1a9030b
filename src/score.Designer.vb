<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class score
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(score))
        Me.TextBox011 = New System.Windows.Forms.TextBox
        Me.TextBox012 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox121 = New System.Windows.Forms.TextBox
        Me.TextBox021 = New System.Windows.Forms.TextBox
        Me.TextBox071 = New System.Windows.Forms.TextBox
        Me.TextBox072 = New System.Windows.Forms.TextBox
        Me.TextBox081 = New System.Windows.Forms.TextBox
        Me.TextBox082 = New System.Windows.Forms.TextBox
        Me.TextBox122 = New System.Windows.Forms.TextBox
        Me.TextBox062 = New System.Windows.Forms.TextBox
        Me.TextBox061 = New System.Windows.Forms.TextBox
        Me.TextBox052 = New System.Windows.Forms.TextBox
        Me.TextBox051 = New System.Windows.Forms.TextBox
        Me.TextBox042 = New System.Windows.Forms.TextBox
        Me.TextBox041 = New System.Windows.Forms.TextBox
        Me.TextBox032 = New System.Windows.Forms.TextBox
        Me.TextBox031 = New System.Windows.Forms.TextBox
        Me.TextBox022 = New System.Windows.Forms.TextBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.TextBox092 = New System.Windows.Forms.TextBox
        Me.TextBox091 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label016 = New System.Windows.Forms.Label
        Me.Label026 = New System.Windows.Forms.Label
        Me.Label036 = New System.Windows.Forms.Label
        Me.Label046 = New System.Windows.Forms.Label
        Me.Label056 = New System.Windows.Forms.Label
        Me.Label066 = New System.Windows.Forms.Label
        Me.Label076 = New System.Windows.Forms.Label
        Me.Label086 = New System.Windows.Forms.Label
        Me.Label096 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.TextBox013 = New System.Windows.Forms.TextBox
        Me.TextBox014 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox023 = New System.Windows.Forms.TextBox
        Me.TextBox033 = New System.Windows.Forms.TextBox
        Me.TextBox043 = New System.Windows.Forms.TextBox
        Me.TextBox053 = New System.Windows.Forms.TextBox
        Me.TextBox063 = New System.Windows.Forms.TextBox
        Me.TextBox073 = New System.Windows.Forms.TextBox
        Me.TextBox083 = New System.Windows.Forms.TextBox
        Me.TextBox093 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.TextBox123 = New System.Windows.Forms.TextBox
        Me.TextBox024 = New System.Windows.Forms.TextBox
        Me.TextBox034 = New System.Windows.Forms.TextBox
        Me.TextBox044 = New System.Windows.Forms.TextBox
        Me.TextBox054 = New System.Windows.Forms.TextBox
        Me.TextBox064 = New System.Windows.Forms.TextBox
        Me.TextBox074 = New System.Windows.Forms.TextBox
        Me.TextBox084 = New System.Windows.Forms.TextBox
        Me.TextBox094 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar5 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar7 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar8 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar9 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar10 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar11 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar12 = New System.Windows.Forms.ProgressBar
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.TextBox015 = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.TextBox025 = New System.Windows.Forms.TextBox
        Me.TextBox035 = New System.Windows.Forms.TextBox
        Me.TextBox045 = New System.Windows.Forms.TextBox
        Me.TextBox055 = New System.Windows.Forms.TextBox
        Me.TextBox065 = New System.Windows.Forms.TextBox
        Me.TextBox075 = New System.Windows.Forms.TextBox
        Me.TextBox085 = New System.Windows.Forms.TextBox
        Me.TextBox095 = New System.Windows.Forms.TextBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox115 = New System.Windows.Forms.TextBox
        Me.TextBox125 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button9 = New System.Windows.Forms.Button
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox011
        '
        Me.TextBox011.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox011.Location = New System.Drawing.Point(210, 27)
        Me.TextBox011.Name = "TextBox011"
        Me.TextBox011.ReadOnly = True
        Me.TextBox011.Size = New System.Drawing.Size(40, 19)
        Me.TextBox011.TabIndex = 1
        '
        'TextBox012
        '
        Me.TextBox012.Location = New System.Drawing.Point(301, 27)
        Me.TextBox012.Name = "TextBox012"
        Me.TextBox012.ReadOnly = True
        Me.TextBox012.Size = New System.Drawing.Size(80, 19)
        Me.TextBox012.TabIndex = 1
        Me.TextBox012.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(6, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 12)
        Me.Label3.TabIndex = 83
        Me.Label3.Text = "ステージ1（子音）："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(207, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(179, 12)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "自己ベスト(/目標スコア)・更新日"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(6, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 12)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "ステージ2（子音）："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(6, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 12)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "ステージ3（母音）："
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(6, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 12)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "ステージ4（母音）："
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(6, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 12)
        Me.Label7.TabIndex = 89
        Me.Label7.Text = "ステージ5（子音）："
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(6, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 12)
        Me.Label8.TabIndex = 90
        Me.Label8.Text = "ステージ6（子音）："
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(6, 180)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 12)
        Me.Label9.TabIndex = 91
        Me.Label9.Text = "ステージ7（母音）："
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(6, 205)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(101, 12)
        Me.Label10.TabIndex = 92
        Me.Label10.Text = "ステージ8（子音）："
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(6, 230)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(101, 12)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "ステージ9（母音）："
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(6, 255)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(108, 12)
        Me.Label12.TabIndex = 94
        Me.Label12.Text = "ステージ10（子音）："
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(6, 280)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 12)
        Me.Label13.TabIndex = 95
        Me.Label13.Text = "ステージ11（母音）："
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(6, 305)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 12)
        Me.Label14.TabIndex = 96
        Me.Label14.Text = "総合ステージ："
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox121.Location = New System.Drawing.Point(210, 302)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.ReadOnly = True
        Me.TextBox121.Size = New System.Drawing.Size(40, 19)
        Me.TextBox121.TabIndex = 12
        '
        'TextBox021
        '
        Me.TextBox021.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox021.Location = New System.Drawing.Point(210, 52)
        Me.TextBox021.Name = "TextBox021"
        Me.TextBox021.ReadOnly = True
        Me.TextBox021.Size = New System.Drawing.Size(40, 19)
        Me.TextBox021.TabIndex = 2
        '
        'TextBox071
        '
        Me.TextBox071.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox071.Location = New System.Drawing.Point(210, 177)
        Me.TextBox071.Name = "TextBox071"
        Me.TextBox071.ReadOnly = True
        Me.TextBox071.Size = New System.Drawing.Size(40, 19)
        Me.TextBox071.TabIndex = 7
        '
        'TextBox072
        '
        Me.TextBox072.Location = New System.Drawing.Point(301, 177)
        Me.TextBox072.Name = "TextBox072"
        Me.TextBox072.ReadOnly = True
        Me.TextBox072.Size = New System.Drawing.Size(80, 19)
        Me.TextBox072.TabIndex = 100
        Me.TextBox072.TabStop = False
        '
        'TextBox081
        '
        Me.TextBox081.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox081.Location = New System.Drawing.Point(210, 202)
        Me.TextBox081.Name = "TextBox081"
        Me.TextBox081.ReadOnly = True
        Me.TextBox081.Size = New System.Drawing.Size(40, 19)
        Me.TextBox081.TabIndex = 8
        '
        'TextBox082
        '
        Me.TextBox082.Location = New System.Drawing.Point(301, 202)
        Me.TextBox082.Name = "TextBox082"
        Me.TextBox082.ReadOnly = True
        Me.TextBox082.Size = New System.Drawing.Size(80, 19)
        Me.TextBox082.TabIndex = 102
        Me.TextBox082.TabStop = False
        '
        'TextBox122
        '
        Me.TextBox122.Location = New System.Drawing.Point(301, 302)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.Size = New System.Drawing.Size(80, 19)
        Me.TextBox122.TabIndex = 103
        Me.TextBox122.TabStop = False
        '
        'TextBox062
        '
        Me.TextBox062.Location = New System.Drawing.Point(301, 152)
        Me.TextBox062.Name = "TextBox062"
        Me.TextBox062.ReadOnly = True
        Me.TextBox062.Size = New System.Drawing.Size(80, 19)
        Me.TextBox062.TabIndex = 104
        Me.TextBox062.TabStop = False
        '
        'TextBox061
        '
        Me.TextBox061.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox061.Location = New System.Drawing.Point(210, 152)
        Me.TextBox061.Name = "TextBox061"
        Me.TextBox061.ReadOnly = True
        Me.TextBox061.Size = New System.Drawing.Size(40, 19)
        Me.TextBox061.TabIndex = 6
        '
        'TextBox052
        '
        Me.TextBox052.Location = New System.Drawing.Point(301, 127)
        Me.TextBox052.Name = "TextBox052"
        Me.TextBox052.ReadOnly = True
        Me.TextBox052.Size = New System.Drawing.Size(80, 19)
        Me.TextBox052.TabIndex = 106
        Me.TextBox052.TabStop = False
        '
        'TextBox051
        '
        Me.TextBox051.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox051.Location = New System.Drawing.Point(210, 127)
        Me.TextBox051.Name = "TextBox051"
        Me.TextBox051.ReadOnly = True
        Me.TextBox051.Size = New System.Drawing.Size(40, 19)
        Me.TextBox051.TabIndex = 5
        '
        'TextBox042
        '
        Me.TextBox042.Location = New System.Drawing.Point(301, 102)
        Me.TextBox042.Name = "TextBox042"
        Me.TextBox042.ReadOnly = True
        Me.TextBox042.Size = New System.Drawing.Size(80, 19)
        Me.TextBox042.TabIndex = 108
        Me.TextBox042.TabStop = False
        '
        'TextBox041
        '
        Me.TextBox041.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox041.Location = New System.Drawing.Point(210, 102)
        Me.TextBox041.Name = "TextBox041"
        Me.TextBox041.ReadOnly = True
        Me.TextBox041.Size = New System.Drawing.Size(40, 19)
        Me.TextBox041.TabIndex = 4
        '
        'TextBox032
        '
        Me.TextBox032.Location = New System.Drawing.Point(301, 77)
        Me.TextBox032.Name = "TextBox032"
        Me.TextBox032.ReadOnly = True
        Me.TextBox032.Size = New System.Drawing.Size(80, 19)
        Me.TextBox032.TabIndex = 110
        Me.TextBox032.TabStop = False
        '
        'TextBox031
        '
        Me.TextBox031.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox031.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox031.Location = New System.Drawing.Point(210, 77)
        Me.TextBox031.Name = "TextBox031"
        Me.TextBox031.ReadOnly = True
        Me.TextBox031.Size = New System.Drawing.Size(40, 19)
        Me.TextBox031.TabIndex = 3
        '
        'TextBox022
        '
        Me.TextBox022.Location = New System.Drawing.Point(301, 52)
        Me.TextBox022.Name = "TextBox022"
        Me.TextBox022.ReadOnly = True
        Me.TextBox022.Size = New System.Drawing.Size(80, 19)
        Me.TextBox022.TabIndex = 112
        Me.TextBox022.TabStop = False
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(301, 277)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(80, 19)
        Me.TextBox112.TabIndex = 113
        Me.TextBox112.TabStop = False
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox111.Location = New System.Drawing.Point(210, 277)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(40, 19)
        Me.TextBox111.TabIndex = 11
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox101.Location = New System.Drawing.Point(210, 252)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ReadOnly = True
        Me.TextBox101.Size = New System.Drawing.Size(40, 19)
        Me.TextBox101.TabIndex = 10
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(301, 252)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(80, 19)
        Me.TextBox102.TabIndex = 116
        Me.TextBox102.TabStop = False
        '
        'TextBox092
        '
        Me.TextBox092.Location = New System.Drawing.Point(301, 227)
        Me.TextBox092.Name = "TextBox092"
        Me.TextBox092.ReadOnly = True
        Me.TextBox092.Size = New System.Drawing.Size(80, 19)
        Me.TextBox092.TabIndex = 117
        Me.TextBox092.TabStop = False
        '
        'TextBox091
        '
        Me.TextBox091.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox091.Location = New System.Drawing.Point(210, 227)
        Me.TextBox091.Name = "TextBox091"
        Me.TextBox091.ReadOnly = True
        Me.TextBox091.Size = New System.Drawing.Size(40, 19)
        Me.TextBox091.TabIndex = 9
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(552, 423)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 202
        Me.Button2.Text = "保存"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(633, 423)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 203
        Me.Button1.Text = "キャンセル"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(395, 330)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(137, 12)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "トレーニング時間総合計："
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(539, 327)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(130, 19)
        Me.TextBox3.TabIndex = 100
        Me.TextBox3.TabStop = False
        '
        'Label016
        '
        Me.Label016.AutoSize = True
        Me.Label016.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label016.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label016.Location = New System.Drawing.Point(251, 30)
        Me.Label016.Name = "Label016"
        Me.Label016.Size = New System.Drawing.Size(43, 12)
        Me.Label016.TabIndex = 127
        Me.Label016.Text = "(/xxx)"
        '
        'Label026
        '
        Me.Label026.AutoSize = True
        Me.Label026.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label026.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label026.Location = New System.Drawing.Point(251, 55)
        Me.Label026.Name = "Label026"
        Me.Label026.Size = New System.Drawing.Size(43, 12)
        Me.Label026.TabIndex = 128
        Me.Label026.Text = "(/xxx)"
        '
        'Label036
        '
        Me.Label036.AutoSize = True
        Me.Label036.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label036.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label036.Location = New System.Drawing.Point(251, 80)
        Me.Label036.Name = "Label036"
        Me.Label036.Size = New System.Drawing.Size(43, 12)
        Me.Label036.TabIndex = 129
        Me.Label036.Text = "(/xxx)"
        '
        'Label046
        '
        Me.Label046.AutoSize = True
        Me.Label046.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label046.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label046.Location = New System.Drawing.Point(251, 105)
        Me.Label046.Name = "Label046"
        Me.Label046.Size = New System.Drawing.Size(43, 12)
        Me.Label046.TabIndex = 130
        Me.Label046.Text = "(/xxx)"
        '
        'Label056
        '
        Me.Label056.AutoSize = True
        Me.Label056.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label056.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label056.Location = New System.Drawing.Point(251, 130)
        Me.Label056.Name = "Label056"
        Me.Label056.Size = New System.Drawing.Size(43, 12)
        Me.Label056.TabIndex = 131
        Me.Label056.Text = "(/xxx)"
        '
        'Label066
        '
        Me.Label066.AutoSize = True
        Me.Label066.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label066.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label066.Location = New System.Drawing.Point(251, 155)
        Me.Label066.Name = "Label066"
        Me.Label066.Size = New System.Drawing.Size(43, 12)
        Me.Label066.TabIndex = 132
        Me.Label066.Text = "(/xxx)"
        '
        'Label076
        '
        Me.Label076.AutoSize = True
        Me.Label076.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label076.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label076.Location = New System.Drawing.Point(251, 180)
        Me.Label076.Name = "Label076"
        Me.Label076.Size = New System.Drawing.Size(43, 12)
        Me.Label076.TabIndex = 133
        Me.Label076.Text = "(/xxx)"
        '
        'Label086
        '
        Me.Label086.AutoSize = True
        Me.Label086.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label086.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label086.Location = New System.Drawing.Point(251, 205)
        Me.Label086.Name = "Label086"
        Me.Label086.Size = New System.Drawing.Size(43, 12)
        Me.Label086.TabIndex = 134
        Me.Label086.Text = "(/xxx)"
        '
        'Label096
        '
        Me.Label096.AutoSize = True
        Me.Label096.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label096.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label096.Location = New System.Drawing.Point(251, 230)
        Me.Label096.Name = "Label096"
        Me.Label096.Size = New System.Drawing.Size(43, 12)
        Me.Label096.TabIndex = 135
        Me.Label096.Text = "(/xxx)"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label106.Location = New System.Drawing.Point(251, 255)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(43, 12)
        Me.Label106.TabIndex = 136
        Me.Label106.Text = "(/xxx)"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label116.Location = New System.Drawing.Point(251, 280)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(43, 12)
        Me.Label116.TabIndex = 137
        Me.Label116.Text = "(/xxx)"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label126.Location = New System.Drawing.Point(251, 305)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(43, 12)
        Me.Label126.TabIndex = 138
        Me.Label126.Text = "(/xxx)"
        '
        'TextBox013
        '
        Me.TextBox013.Location = New System.Drawing.Point(443, 27)
        Me.TextBox013.Name = "TextBox013"
        Me.TextBox013.ReadOnly = True
        Me.TextBox013.Size = New System.Drawing.Size(80, 19)
        Me.TextBox013.TabIndex = 139
        Me.TextBox013.TabStop = False
        '
        'TextBox014
        '
        Me.TextBox014.Location = New System.Drawing.Point(539, 27)
        Me.TextBox014.Name = "TextBox014"
        Me.TextBox014.ReadOnly = True
        Me.TextBox014.Size = New System.Drawing.Size(130, 19)
        Me.TextBox014.TabIndex = 140
        Me.TextBox014.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(407, 5)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(106, 12)
        Me.Label30.TabIndex = 141
        Me.Label30.Text = "直近スコア・更新日"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(546, 5)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(117, 12)
        Me.Label31.TabIndex = 142
        Me.Label31.Text = "トレーニング時間累計"
        '
        'TextBox023
        '
        Me.TextBox023.Location = New System.Drawing.Point(443, 52)
        Me.TextBox023.Name = "TextBox023"
        Me.TextBox023.ReadOnly = True
        Me.TextBox023.Size = New System.Drawing.Size(80, 19)
        Me.TextBox023.TabIndex = 143
        Me.TextBox023.TabStop = False
        '
        'TextBox033
        '
        Me.TextBox033.Location = New System.Drawing.Point(443, 77)
        Me.TextBox033.Name = "TextBox033"
        Me.TextBox033.ReadOnly = True
        Me.TextBox033.Size = New System.Drawing.Size(80, 19)
        Me.TextBox033.TabIndex = 144
        Me.TextBox033.TabStop = False
        '
        'TextBox043
        '
        Me.TextBox043.Location = New System.Drawing.Point(443, 102)
        Me.TextBox043.Name = "TextBox043"
        Me.TextBox043.ReadOnly = True
        Me.TextBox043.Size = New System.Drawing.Size(80, 19)
        Me.TextBox043.TabIndex = 145
        Me.TextBox043.TabStop = False
        '
        'TextBox053
        '
        Me.TextBox053.Location = New System.Drawing.Point(443, 127)
        Me.TextBox053.Name = "TextBox053"
        Me.TextBox053.ReadOnly = True
        Me.TextBox053.Size = New System.Drawing.Size(80, 19)
        Me.TextBox053.TabIndex = 146
        Me.TextBox053.TabStop = False
        '
        'TextBox063
        '
        Me.TextBox063.Location = New System.Drawing.Point(443, 152)
        Me.TextBox063.Name = "TextBox063"
        Me.TextBox063.ReadOnly = True
        Me.TextBox063.Size = New System.Drawing.Size(80, 19)
        Me.TextBox063.TabIndex = 147
        Me.TextBox063.TabStop = False
        '
        'TextBox073
        '
        Me.TextBox073.Location = New System.Drawing.Point(443, 177)
        Me.TextBox073.Name = "TextBox073"
        Me.TextBox073.ReadOnly = True
        Me.TextBox073.Size = New System.Drawing.Size(80, 19)
        Me.TextBox073.TabIndex = 148
        Me.TextBox073.TabStop = False
        '
        'TextBox083
        '
        Me.TextBox083.Location = New System.Drawing.Point(443, 202)
        Me.TextBox083.Name = "TextBox083"
        Me.TextBox083.ReadOnly = True
        Me.TextBox083.Size = New System.Drawing.Size(80, 19)
        Me.TextBox083.TabIndex = 149
        Me.TextBox083.TabStop = False
        '
        'TextBox093
        '
        Me.TextBox093.Location = New System.Drawing.Point(443, 227)
        Me.TextBox093.Name = "TextBox093"
        Me.TextBox093.ReadOnly = True
        Me.TextBox093.Size = New System.Drawing.Size(80, 19)
        Me.TextBox093.TabIndex = 150
        Me.TextBox093.TabStop = False
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(443, 252)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.Size = New System.Drawing.Size(80, 19)
        Me.TextBox103.TabIndex = 151
        Me.TextBox103.TabStop = False
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(443, 277)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.ReadOnly = True
        Me.TextBox113.Size = New System.Drawing.Size(80, 19)
        Me.TextBox113.TabIndex = 152
        Me.TextBox113.TabStop = False
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(443, 302)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.ReadOnly = True
        Me.TextBox123.Size = New System.Drawing.Size(80, 19)
        Me.TextBox123.TabIndex = 153
        Me.TextBox123.TabStop = False
        '
        'TextBox024
        '
        Me.TextBox024.Location = New System.Drawing.Point(539, 52)
        Me.TextBox024.Name = "TextBox024"
        Me.TextBox024.ReadOnly = True
        Me.TextBox024.Size = New System.Drawing.Size(130, 19)
        Me.TextBox024.TabIndex = 154
        Me.TextBox024.TabStop = False
        '
        'TextBox034
        '
        Me.TextBox034.Location = New System.Drawing.Point(539, 77)
        Me.TextBox034.Name = "TextBox034"
        Me.TextBox034.ReadOnly = True
        Me.TextBox034.Size = New System.Drawing.Size(130, 19)
        Me.TextBox034.TabIndex = 155
        Me.TextBox034.TabStop = False
        '
        'TextBox044
        '
        Me.TextBox044.Location = New System.Drawing.Point(539, 102)
        Me.TextBox044.Name = "TextBox044"
        Me.TextBox044.ReadOnly = True
        Me.TextBox044.Size = New System.Drawing.Size(130, 19)
        Me.TextBox044.TabIndex = 156
        Me.TextBox044.TabStop = False
        '
        'TextBox054
        '
        Me.TextBox054.Location = New System.Drawing.Point(539, 127)
        Me.TextBox054.Name = "TextBox054"
        Me.TextBox054.ReadOnly = True
        Me.TextBox054.Size = New System.Drawing.Size(130, 19)
        Me.TextBox054.TabIndex = 157
        Me.TextBox054.TabStop = False
        '
        'TextBox064
        '
        Me.TextBox064.Location = New System.Drawing.Point(539, 152)
        Me.TextBox064.Name = "TextBox064"
        Me.TextBox064.ReadOnly = True
        Me.TextBox064.Size = New System.Drawing.Size(130, 19)
        Me.TextBox064.TabIndex = 158
        Me.TextBox064.TabStop = False
        '
        'TextBox074
        '
        Me.TextBox074.Location = New System.Drawing.Point(539, 177)
        Me.TextBox074.Name = "TextBox074"
        Me.TextBox074.ReadOnly = True
        Me.TextBox074.Size = New System.Drawing.Size(130, 19)
        Me.TextBox074.TabIndex = 159
        Me.TextBox074.TabStop = False
        '
        'TextBox084
        '
        Me.TextBox084.Location = New System.Drawing.Point(539, 202)
        Me.TextBox084.Name = "TextBox084"
        Me.TextBox084.ReadOnly = True
        Me.TextBox084.Size = New System.Drawing.Size(130, 19)
        Me.TextBox084.TabIndex = 160
        Me.TextBox084.TabStop = False
        '
        'TextBox094
        '
        Me.TextBox094.Location = New System.Drawing.Point(539, 227)
        Me.TextBox094.Name = "TextBox094"
        Me.TextBox094.ReadOnly = True
        Me.TextBox094.Size = New System.Drawing.Size(130, 19)
        Me.TextBox094.TabIndex = 161
        Me.TextBox094.TabStop = False
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(539, 252)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.Size = New System.Drawing.Size(130, 19)
        Me.TextBox104.TabIndex = 162
        Me.TextBox104.TabStop = False
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(539, 277)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.ReadOnly = True
        Me.TextBox114.Size = New System.Drawing.Size(130, 19)
        Me.TextBox114.TabIndex = 163
        Me.TextBox114.TabStop = False
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(539, 302)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(130, 19)
        Me.TextBox124.TabIndex = 164
        Me.TextBox124.TabStop = False
        '
        'Button3
        '
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(539, 352)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 23)
        Me.Button3.TabIndex = 201
        Me.Button3.Text = "全情報のクリア"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(114, 27)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar1.TabIndex = 204
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(114, 52)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar2.TabIndex = 205
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(114, 77)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar3.TabIndex = 206
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(114, 102)
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar4.TabIndex = 207
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Location = New System.Drawing.Point(114, 127)
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar5.TabIndex = 208
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(114, 152)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar6.TabIndex = 209
        '
        'ProgressBar7
        '
        Me.ProgressBar7.Location = New System.Drawing.Point(114, 177)
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.ProgressBar7.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar7.TabIndex = 210
        '
        'ProgressBar8
        '
        Me.ProgressBar8.Location = New System.Drawing.Point(114, 202)
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar8.TabIndex = 211
        '
        'ProgressBar9
        '
        Me.ProgressBar9.Location = New System.Drawing.Point(114, 227)
        Me.ProgressBar9.Name = "ProgressBar9"
        Me.ProgressBar9.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar9.TabIndex = 212
        '
        'ProgressBar10
        '
        Me.ProgressBar10.Location = New System.Drawing.Point(114, 252)
        Me.ProgressBar10.Name = "ProgressBar10"
        Me.ProgressBar10.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar10.TabIndex = 213
        '
        'ProgressBar11
        '
        Me.ProgressBar11.Location = New System.Drawing.Point(114, 277)
        Me.ProgressBar11.Name = "ProgressBar11"
        Me.ProgressBar11.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar11.TabIndex = 214
        '
        'ProgressBar12
        '
        Me.ProgressBar12.Location = New System.Drawing.Point(114, 302)
        Me.ProgressBar12.Name = "ProgressBar12"
        Me.ProgressBar12.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar12.TabIndex = 215
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 6)
        Me.TextBox1.MaxLength = 10000000
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(663, 338)
        Me.TextBox1.TabIndex = 20
        Me.TextBox1.WordWrap = False
        '
        'Button4
        '
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(513, 350)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(156, 23)
        Me.Button4.TabIndex = 199
        Me.Button4.Text = "トレーニング状況をメモにコピー"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(6, 330)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(135, 12)
        Me.Label16.TabIndex = 220
        Me.Label16.Text = "今日のトレーニング時間："
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(141, 327)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(109, 19)
        Me.TextBox2.TabIndex = 221
        Me.TextBox2.TabStop = False
        '
        'Button5
        '
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(253, 352)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(128, 23)
        Me.Button5.TabIndex = 200
        Me.Button5.Text = "自己ベストのクリア"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(407, 350)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 23)
        Me.Button6.TabIndex = 222
        Me.Button6.Text = "メモのクリア"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox015
        '
        Me.TextBox015.Location = New System.Drawing.Point(397, 27)
        Me.TextBox015.Name = "TextBox015"
        Me.TextBox015.ReadOnly = True
        Me.TextBox015.Size = New System.Drawing.Size(40, 19)
        Me.TextBox015.TabIndex = 223
        '
        'Button7
        '
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(397, 352)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(126, 23)
        Me.Button7.TabIndex = 224
        Me.Button7.Text = "直近スコアのクリア"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox025
        '
        Me.TextBox025.Location = New System.Drawing.Point(397, 52)
        Me.TextBox025.Name = "TextBox025"
        Me.TextBox025.ReadOnly = True
        Me.TextBox025.Size = New System.Drawing.Size(40, 19)
        Me.TextBox025.TabIndex = 225
        '
        'TextBox035
        '
        Me.TextBox035.Location = New System.Drawing.Point(397, 77)
        Me.TextBox035.Name = "TextBox035"
        Me.TextBox035.ReadOnly = True
        Me.TextBox035.Size = New System.Drawing.Size(40, 19)
        Me.TextBox035.TabIndex = 226
        '
        'TextBox045
        '
        Me.TextBox045.Location = New System.Drawing.Point(397, 102)
        Me.TextBox045.Name = "TextBox045"
        Me.TextBox045.ReadOnly = True
        Me.TextBox045.Size = New System.Drawing.Size(40, 19)
        Me.TextBox045.TabIndex = 227
        '
        'TextBox055
        '
        Me.TextBox055.Location = New System.Drawing.Point(397, 127)
        Me.TextBox055.Name = "TextBox055"
        Me.TextBox055.ReadOnly = True
        Me.TextBox055.Size = New System.Drawing.Size(40, 19)
        Me.TextBox055.TabIndex = 228
        '
        'TextBox065
        '
        Me.TextBox065.Location = New System.Drawing.Point(397, 152)
        Me.TextBox065.Name = "TextBox065"
        Me.TextBox065.ReadOnly = True
        Me.TextBox065.Size = New System.Drawing.Size(40, 19)
        Me.TextBox065.TabIndex = 229
        '
        'TextBox075
        '
        Me.TextBox075.Location = New System.Drawing.Point(397, 177)
        Me.TextBox075.Name = "TextBox075"
        Me.TextBox075.ReadOnly = True
        Me.TextBox075.Size = New System.Drawing.Size(40, 19)
        Me.TextBox075.TabIndex = 230
        '
        'TextBox085
        '
        Me.TextBox085.Location = New System.Drawing.Point(397, 202)
        Me.TextBox085.Name = "TextBox085"
        Me.TextBox085.ReadOnly = True
        Me.TextBox085.Size = New System.Drawing.Size(40, 19)
        Me.TextBox085.TabIndex = 231
        '
        'TextBox095
        '
        Me.TextBox095.Location = New System.Drawing.Point(397, 227)
        Me.TextBox095.Name = "TextBox095"
        Me.TextBox095.ReadOnly = True
        Me.TextBox095.Size = New System.Drawing.Size(40, 19)
        Me.TextBox095.TabIndex = 232
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(397, 252)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(40, 19)
        Me.TextBox105.TabIndex = 233
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(397, 277)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.ReadOnly = True
        Me.TextBox115.Size = New System.Drawing.Size(40, 19)
        Me.TextBox115.TabIndex = 234
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(397, 302)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.ReadOnly = True
        Me.TextBox125.Size = New System.Drawing.Size(40, 19)
        Me.TextBox125.TabIndex = 235
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(19, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 12)
        Me.Label2.TabIndex = 236
        Me.Label2.Text = "9999/99/99 hh:mm:ss"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(4, 5)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(12, 12)
        Me.Label32.TabIndex = 237
        Me.Label32.Text = "["
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(159, 5)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(12, 12)
        Me.Label33.TabIndex = 238
        Me.Label33.Text = "]"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(35, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(689, 405)
        Me.TabControl1.TabIndex = 239
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.TextBox011)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.TextBox012)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextBox125)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TextBox115)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TextBox105)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBox095)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TextBox085)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.TextBox075)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.TextBox065)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.TextBox055)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.TextBox045)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.TextBox035)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.TextBox025)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.TextBox121)
        Me.TabPage1.Controls.Add(Me.TextBox015)
        Me.TabPage1.Controls.Add(Me.TextBox021)
        Me.TabPage1.Controls.Add(Me.TextBox071)
        Me.TabPage1.Controls.Add(Me.TextBox072)
        Me.TabPage1.Controls.Add(Me.TextBox081)
        Me.TabPage1.Controls.Add(Me.TextBox082)
        Me.TabPage1.Controls.Add(Me.TextBox122)
        Me.TabPage1.Controls.Add(Me.TextBox062)
        Me.TabPage1.Controls.Add(Me.TextBox061)
        Me.TabPage1.Controls.Add(Me.ProgressBar12)
        Me.TabPage1.Controls.Add(Me.TextBox052)
        Me.TabPage1.Controls.Add(Me.ProgressBar11)
        Me.TabPage1.Controls.Add(Me.TextBox051)
        Me.TabPage1.Controls.Add(Me.ProgressBar10)
        Me.TabPage1.Controls.Add(Me.TextBox042)
        Me.TabPage1.Controls.Add(Me.ProgressBar9)
        Me.TabPage1.Controls.Add(Me.TextBox041)
        Me.TabPage1.Controls.Add(Me.ProgressBar8)
        Me.TabPage1.Controls.Add(Me.TextBox032)
        Me.TabPage1.Controls.Add(Me.ProgressBar7)
        Me.TabPage1.Controls.Add(Me.TextBox031)
        Me.TabPage1.Controls.Add(Me.ProgressBar6)
        Me.TabPage1.Controls.Add(Me.TextBox022)
        Me.TabPage1.Controls.Add(Me.ProgressBar5)
        Me.TabPage1.Controls.Add(Me.TextBox112)
        Me.TabPage1.Controls.Add(Me.ProgressBar4)
        Me.TabPage1.Controls.Add(Me.TextBox111)
        Me.TabPage1.Controls.Add(Me.ProgressBar3)
        Me.TabPage1.Controls.Add(Me.TextBox101)
        Me.TabPage1.Controls.Add(Me.ProgressBar2)
        Me.TabPage1.Controls.Add(Me.TextBox102)
        Me.TabPage1.Controls.Add(Me.ProgressBar1)
        Me.TabPage1.Controls.Add(Me.TextBox092)
        Me.TabPage1.Controls.Add(Me.TextBox091)
        Me.TabPage1.Controls.Add(Me.TextBox124)
        Me.TabPage1.Controls.Add(Me.TextBox114)
        Me.TabPage1.Controls.Add(Me.TextBox104)
        Me.TabPage1.Controls.Add(Me.Label016)
        Me.TabPage1.Controls.Add(Me.TextBox094)
        Me.TabPage1.Controls.Add(Me.Label026)
        Me.TabPage1.Controls.Add(Me.TextBox084)
        Me.TabPage1.Controls.Add(Me.Label036)
        Me.TabPage1.Controls.Add(Me.TextBox074)
        Me.TabPage1.Controls.Add(Me.Label046)
        Me.TabPage1.Controls.Add(Me.TextBox064)
        Me.TabPage1.Controls.Add(Me.Label056)
        Me.TabPage1.Controls.Add(Me.TextBox054)
        Me.TabPage1.Controls.Add(Me.Label066)
        Me.TabPage1.Controls.Add(Me.TextBox044)
        Me.TabPage1.Controls.Add(Me.Label076)
        Me.TabPage1.Controls.Add(Me.TextBox034)
        Me.TabPage1.Controls.Add(Me.Label086)
        Me.TabPage1.Controls.Add(Me.TextBox024)
        Me.TabPage1.Controls.Add(Me.Label096)
        Me.TabPage1.Controls.Add(Me.TextBox123)
        Me.TabPage1.Controls.Add(Me.Label106)
        Me.TabPage1.Controls.Add(Me.TextBox113)
        Me.TabPage1.Controls.Add(Me.Label116)
        Me.TabPage1.Controls.Add(Me.TextBox103)
        Me.TabPage1.Controls.Add(Me.Label126)
        Me.TabPage1.Controls.Add(Me.TextBox093)
        Me.TabPage1.Controls.Add(Me.TextBox013)
        Me.TabPage1.Controls.Add(Me.TextBox083)
        Me.TabPage1.Controls.Add(Me.TextBox014)
        Me.TabPage1.Controls.Add(Me.TextBox073)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.TextBox063)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.TextBox053)
        Me.TabPage1.Controls.Add(Me.TextBox023)
        Me.TabPage1.Controls.Add(Me.TextBox043)
        Me.TabPage1.Controls.Add(Me.TextBox033)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(681, 379)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "各ステージの状況"
        '
        'Button9
        '
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(6, 352)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(120, 23)
        Me.Button9.TabIndex = 242
        Me.Button9.Text = "トレーニング状況管理"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(347, 327)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(34, 19)
        Me.TextBox4.TabIndex = 241
        Me.TextBox4.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(251, 330)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 12)
        Me.Label15.TabIndex = 240
        Me.Label15.Text = "トレーニング日数："
        '
        'Button8
        '
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(130, 352)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(120, 23)
        Me.Button8.TabIndex = 239
        Me.Button8.Text = "目標スコアの変更"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(681, 379)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "メモ"
        '
        'score
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(760, 453)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "score"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "トレーニング状況"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label016 As System.Windows.Forms.Label
    Friend WithEvents Label026 As System.Windows.Forms.Label
    Friend WithEvents Label036 As System.Windows.Forms.Label
    Friend WithEvents Label046 As System.Windows.Forms.Label
    Friend WithEvents Label056 As System.Windows.Forms.Label
    Friend WithEvents Label066 As System.Windows.Forms.Label
    Friend WithEvents Label076 As System.Windows.Forms.Label
    Friend WithEvents Label086 As System.Windows.Forms.Label
    Friend WithEvents Label096 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar5 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar6 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar7 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar8 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar9 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar10 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar11 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar12 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
