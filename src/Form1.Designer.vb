<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.mikatype起動 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ハンドル名変更 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.指定した年 = New System.Windows.Forms.RadioButton()
        Me.指定した年以前 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.新規登録 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.英単語順位 = New System.Windows.Forms.CheckBox()
        Me.日本語順位 = New System.Windows.Forms.CheckBox()
        Me.英単語履歴 = New System.Windows.Forms.CheckBox()
        Me.日本語履歴 = New System.Windows.Forms.CheckBox()
        Me.上位 = New System.Windows.Forms.TextBox()
        Me.全て表示 = New System.Windows.Forms.CheckBox()
        Me.前後 = New System.Windows.Forms.TextBox()
        Me.入学年度 = New System.Windows.Forms.TextBox()
        Me.理工 = New System.Windows.Forms.CheckBox()
        Me.法 = New System.Windows.Forms.CheckBox()
        Me.文 = New System.Windows.Forms.CheckBox()
        Me.経営 = New System.Windows.Forms.CheckBox()
        Me.国文 = New System.Windows.Forms.CheckBox()
        Me.人環 = New System.Windows.Forms.CheckBox()
        Me.キャ = New System.Windows.Forms.CheckBox()
        Me.GIS = New System.Windows.Forms.CheckBox()
        Me.経済 = New System.Windows.Forms.CheckBox()
        Me.社会 = New System.Windows.Forms.CheckBox()
        Me.現福 = New System.Windows.Forms.CheckBox()
        Me.ス健 = New System.Windows.Forms.CheckBox()
        Me.情報 = New System.Windows.Forms.CheckBox()
        Me.生命 = New System.Windows.Forms.CheckBox()
        Me.デ工 = New System.Windows.Forms.CheckBox()
        Me.その他 = New System.Windows.Forms.CheckBox()
        Me.pno = New System.Windows.Forms.TextBox()
        Me.hname = New System.Windows.Forms.TextBox()
        Me.id = New System.Windows.Forms.TextBox()
        Me.全ての年 = New System.Windows.Forms.RadioButton()
        Me.指定した年以降 = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'mikatype起動
        '
        Me.mikatype起動.Location = New System.Drawing.Point(62, 11)
        Me.mikatype起動.Name = "mikatype起動"
        Me.mikatype起動.Size = New System.Drawing.Size(134, 30)
        Me.mikatype起動.TabIndex = 0
        Me.mikatype起動.Text = "Mikatype 起動"
        Me.ToolTip1.SetToolTip(Me.mikatype起動, resources.GetString("mikatype起動.ToolTip"))
        Me.mikatype起動.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(757, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "学生証番号"
        Me.ToolTip1.SetToolTip(Me.Label1, "青葉学院の学生の方は7桁の学生証番号を入力して下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "ここで入力したデータを元に学部、入学年度を計算します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "青葉学院の学生以外の方で、青葉学院の学生証番号以外を設定した場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "学部は「その他」、入学年度は「1999年」として扱われます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "なお、学生証番号は、検索の際に検索結果に表示されることはありません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(757, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "ハンドル名"
        Me.ToolTip1.SetToolTip(Me.Label2, "ハンドル名は全角8文字までの長さで設定して下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ハンドル名は検索結果に表示されるので、他人が不快に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "感じるような不適" & _
        "切な名前を設定しないで下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ハンドル名は、後から変更することができます。また、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数の人が同じ名前のハンドル名を設定することができます。")
        '
        'WebBrowser1
        '
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(12, 51)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(723, 672)
        Me.WebBrowser1.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.WebBrowser1, "検索結果など、さまざまな操作の結果がここに表示されます。")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(757, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "パスナンバー"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'ハンドル名変更
        '
        Me.ハンドル名変更.Location = New System.Drawing.Point(1034, 77)
        Me.ハンドル名変更.Name = "ハンドル名変更"
        Me.ハンドル名変更.Size = New System.Drawing.Size(134, 30)
        Me.ハンドル名変更.TabIndex = 8
        Me.ハンドル名変更.Text = "ハンドル名変更"
        Me.ToolTip1.SetToolTip(Me.ハンドル名変更, "このボタンをクリックすると、ハンドル名を変更することができます。")
        Me.ハンドル名変更.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(266, 32)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(127, 33)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "左の条件で検索"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(181, 225)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 29)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "全選択"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(290, 225)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(94, 29)
        Me.Button5.TabIndex = 27
        Me.Button5.Text = "クリア"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(16, 225)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(149, 29)
        Me.Button6.TabIndex = 28
        Me.Button6.Text = "自分の学部のみ選択"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "入学年度"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(201, 73)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(194, 29)
        Me.Button7.TabIndex = 35
        Me.Button7.Text = "自分の入学年度を設定する"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(104, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 15)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "上位"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(198, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 15)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "名"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(235, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 15)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "自分の前後"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(373, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 15)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "名"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(759, 529)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 15)
        Me.Label10.TabIndex = 48
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(32, 81)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(164, 33)
        Me.Button9.TabIndex = 54
        Me.Button9.Text = "英単語順位のみ検索"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(230, 81)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(163, 33)
        Me.Button8.TabIndex = 55
        Me.Button8.Text = "ローマ字順位のみ検索"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(32, 120)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(164, 33)
        Me.Button10.TabIndex = 56
        Me.Button10.Text = "英単語履歴のみ検索"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(230, 120)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(163, 33)
        Me.Button11.TabIndex = 57
        Me.Button11.Text = "ローマ字履歴のみ検索"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.理工)
        Me.GroupBox1.Controls.Add(Me.法)
        Me.GroupBox1.Controls.Add(Me.文)
        Me.GroupBox1.Controls.Add(Me.経営)
        Me.GroupBox1.Controls.Add(Me.国文)
        Me.GroupBox1.Controls.Add(Me.人環)
        Me.GroupBox1.Controls.Add(Me.キャ)
        Me.GroupBox1.Controls.Add(Me.GIS)
        Me.GroupBox1.Controls.Add(Me.経済)
        Me.GroupBox1.Controls.Add(Me.社会)
        Me.GroupBox1.Controls.Add(Me.現福)
        Me.GroupBox1.Controls.Add(Me.ス健)
        Me.GroupBox1.Controls.Add(Me.情報)
        Me.GroupBox1.Controls.Add(Me.生命)
        Me.GroupBox1.Controls.Add(Me.デ工)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.その他)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Location = New System.Drawing.Point(760, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(415, 260)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "学部による検索設定"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "成績を検索する際の学部の検索条件を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「自分の学部のみ選択」をクリックすると、学生証番号に正しい青葉" & _
        "学院の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "学生の学生証番号を入力した場合のみ、在籍する学部のみがチェックされます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "それ以外の場合は、その他がチェックされます。")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.指定した年以降)
        Me.GroupBox3.Controls.Add(Me.全ての年)
        Me.GroupBox3.Controls.Add(Me.指定した年)
        Me.GroupBox3.Controls.Add(Me.指定した年以前)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.入学年度)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Location = New System.Drawing.Point(760, 380)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(415, 108)
        Me.GroupBox3.TabIndex = 59
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "入学年度による検索設定"
        Me.ToolTip1.SetToolTip(Me.GroupBox3, "成績を検索する際の入学年度の検索条件を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「自分の入学年度を設定する」をクリックすると、学生証" & _
        "番号に正しい青葉学院の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "学生の学生証番号を入力した場合のみ、入学年度がテキストボックスに入力されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "それ以外の場合は「全ての年」がチェックされます。")
        '
        '指定した年
        '
        Me.指定した年.AutoSize = True
        Me.指定した年.Location = New System.Drawing.Point(214, 22)
        Me.指定した年.Name = "指定した年"
        Me.指定した年.Size = New System.Drawing.Size(99, 19)
        Me.指定した年.TabIndex = 34
        Me.指定した年.Text = "指定した年"
        Me.指定した年.UseVisualStyleBackColor = True
        '
        '指定した年以前
        '
        Me.指定した年以前.AutoSize = True
        Me.指定した年以前.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "y3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.指定した年以前.Location = New System.Drawing.Point(16, 47)
        Me.指定した年以前.Name = "指定した年以前"
        Me.指定した年以前.Size = New System.Drawing.Size(129, 19)
        Me.指定した年以前.TabIndex = 35
        Me.指定した年以前.Text = "指定した年以前"
        Me.指定した年以前.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.上位)
        Me.GroupBox2.Controls.Add(Me.全て表示)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.前後)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(760, 496)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(415, 60)
        Me.GroupBox2.TabIndex = 60
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "検索結果の表示範囲"
        Me.ToolTip1.SetToolTip(Me.GroupBox2, "成績を検索する際の結果の表示範囲を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「全て」のチェックをOFFにした場合、以下の条件で結" & _
        "果が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "●1位から「上位」のテキストボックスで設定された人数だけ結果が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "●「自分の前後」のテキストボ" & _
        "ックスで設定された人数が「ｘ」人の場合、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　自分の順位ーｘ位～自分の順位＋ｘ位の結果が表示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.英単語順位)
        Me.GroupBox4.Controls.Add(Me.日本語順位)
        Me.GroupBox4.Controls.Add(Me.英単語履歴)
        Me.GroupBox4.Controls.Add(Me.日本語履歴)
        Me.GroupBox4.Controls.Add(Me.Button11)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Button10)
        Me.GroupBox4.Controls.Add(Me.Button9)
        Me.GroupBox4.Controls.Add(Me.Button8)
        Me.GroupBox4.Location = New System.Drawing.Point(762, 563)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(413, 160)
        Me.GroupBox4.TabIndex = 61
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "検索対象"
        Me.ToolTip1.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        '
        '新規登録
        '
        Me.新規登録.Location = New System.Drawing.Point(1034, 9)
        Me.新規登録.Name = "新規登録"
        Me.新規登録.Size = New System.Drawing.Size(135, 30)
        Me.新規登録.TabIndex = 62
        Me.新規登録.Text = "新規登録"
        Me.ToolTip1.SetToolTip(Me.新規登録, resources.GetString("新規登録.ToolTip"))
        Me.新規登録.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(225, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(430, 15)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "Mikatypeの成績や履歴は、Mikatypeを終了した時点で登録されます"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(1031, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(161, 30)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "他の暗証番号と絶対に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "同じにしないこと！！"
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        '
        '英単語順位
        '
        Me.英単語順位.AutoSize = True
        Me.英単語順位.Checked = My.MySettings.Default.s1
        Me.英単語順位.CheckState = System.Windows.Forms.CheckState.Checked
        Me.英単語順位.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "s1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.英単語順位.Location = New System.Drawing.Point(14, 21)
        Me.英単語順位.Name = "英単語順位"
        Me.英単語順位.Size = New System.Drawing.Size(104, 19)
        Me.英単語順位.TabIndex = 49
        Me.英単語順位.Text = "英単語順位"
        Me.英単語順位.UseVisualStyleBackColor = True
        '
        '日本語順位
        '
        Me.日本語順位.AutoSize = True
        Me.日本語順位.Checked = My.MySettings.Default.s2
        Me.日本語順位.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "s2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.日本語順位.Location = New System.Drawing.Point(135, 21)
        Me.日本語順位.Name = "日本語順位"
        Me.日本語順位.Size = New System.Drawing.Size(115, 19)
        Me.日本語順位.TabIndex = 51
        Me.日本語順位.Text = "ローマ字順位"
        Me.日本語順位.UseVisualStyleBackColor = True
        '
        '英単語履歴
        '
        Me.英単語履歴.AutoSize = True
        Me.英単語履歴.Checked = My.MySettings.Default.s3
        Me.英単語履歴.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "s3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.英単語履歴.Location = New System.Drawing.Point(14, 55)
        Me.英単語履歴.Name = "英単語履歴"
        Me.英単語履歴.Size = New System.Drawing.Size(104, 19)
        Me.英単語履歴.TabIndex = 50
        Me.英単語履歴.Text = "英単語履歴"
        Me.英単語履歴.UseVisualStyleBackColor = True
        '
        '日本語履歴
        '
        Me.日本語履歴.AutoSize = True
        Me.日本語履歴.Checked = My.MySettings.Default.s4
        Me.日本語履歴.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "s4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.日本語履歴.Location = New System.Drawing.Point(135, 55)
        Me.日本語履歴.Name = "日本語履歴"
        Me.日本語履歴.Size = New System.Drawing.Size(115, 19)
        Me.日本語履歴.TabIndex = 52
        Me.日本語履歴.Text = "ローマ字履歴"
        Me.日本語履歴.UseVisualStyleBackColor = True
        '
        '上位
        '
        Me.上位.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "d2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.上位.Location = New System.Drawing.Point(147, 27)
        Me.上位.Name = "上位"
        Me.上位.Size = New System.Drawing.Size(45, 22)
        Me.上位.TabIndex = 42
        Me.上位.Text = My.MySettings.Default.d2
        '
        '全て表示
        '
        Me.全て表示.AutoSize = True
        Me.全て表示.Checked = My.MySettings.Default.d1
        Me.全て表示.CheckState = System.Windows.Forms.CheckState.Checked
        Me.全て表示.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "d1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.全て表示.Location = New System.Drawing.Point(16, 30)
        Me.全て表示.Name = "全て表示"
        Me.全て表示.Size = New System.Drawing.Size(58, 19)
        Me.全て表示.TabIndex = 40
        Me.全て表示.Text = "全て"
        Me.全て表示.UseVisualStyleBackColor = True
        '
        '前後
        '
        Me.前後.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "d3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.前後.Location = New System.Drawing.Point(322, 27)
        Me.前後.Name = "前後"
        Me.前後.Size = New System.Drawing.Size(45, 22)
        Me.前後.TabIndex = 45
        Me.前後.Text = My.MySettings.Default.d3
        '
        '入学年度
        '
        Me.入学年度.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "year", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.入学年度.Location = New System.Drawing.Point(91, 77)
        Me.入学年度.Name = "入学年度"
        Me.入学年度.Size = New System.Drawing.Size(95, 22)
        Me.入学年度.TabIndex = 33
        Me.入学年度.Text = My.MySettings.Default.year
        '
        '理工
        '
        Me.理工.AutoSize = True
        Me.理工.Checked = My.MySettings.Default.f13
        Me.理工.CheckState = System.Windows.Forms.CheckState.Checked
        Me.理工.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.理工.Location = New System.Drawing.Point(214, 125)
        Me.理工.Name = "理工"
        Me.理工.Size = New System.Drawing.Size(89, 19)
        Me.理工.TabIndex = 22
        Me.理工.Text = "理工学部"
        Me.理工.UseVisualStyleBackColor = True
        '
        '法
        '
        Me.法.AutoSize = True
        Me.法.Checked = My.MySettings.Default.f1
        Me.法.CheckState = System.Windows.Forms.CheckState.Checked
        Me.法.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.法.Location = New System.Drawing.Point(16, 25)
        Me.法.Name = "法"
        Me.法.Size = New System.Drawing.Size(74, 19)
        Me.法.TabIndex = 10
        Me.法.Text = "法学部"
        Me.法.UseVisualStyleBackColor = True
        '
        '文
        '
        Me.文.AutoSize = True
        Me.文.Checked = My.MySettings.Default.f2
        Me.文.CheckState = System.Windows.Forms.CheckState.Checked
        Me.文.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.文.Location = New System.Drawing.Point(16, 50)
        Me.文.Name = "文"
        Me.文.Size = New System.Drawing.Size(74, 19)
        Me.文.TabIndex = 11
        Me.文.Text = "文学部"
        Me.文.UseVisualStyleBackColor = True
        '
        '経営
        '
        Me.経営.AutoSize = True
        Me.経営.Checked = My.MySettings.Default.f3
        Me.経営.CheckState = System.Windows.Forms.CheckState.Checked
        Me.経営.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.経営.Location = New System.Drawing.Point(16, 75)
        Me.経営.Name = "経営"
        Me.経営.Size = New System.Drawing.Size(89, 19)
        Me.経営.TabIndex = 12
        Me.経営.Text = "経営学部"
        Me.経営.UseVisualStyleBackColor = True
        '
        '国文
        '
        Me.国文.AutoSize = True
        Me.国文.Checked = My.MySettings.Default.f4
        Me.国文.CheckState = System.Windows.Forms.CheckState.Checked
        Me.国文.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.国文.Location = New System.Drawing.Point(16, 100)
        Me.国文.Name = "国文"
        Me.国文.Size = New System.Drawing.Size(119, 19)
        Me.国文.TabIndex = 13
        Me.国文.Text = "国際文化学部"
        Me.国文.UseVisualStyleBackColor = True
        '
        '人環
        '
        Me.人環.AutoSize = True
        Me.人環.Checked = My.MySettings.Default.f5
        Me.人環.CheckState = System.Windows.Forms.CheckState.Checked
        Me.人環.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.人環.Location = New System.Drawing.Point(16, 125)
        Me.人環.Name = "人環"
        Me.人環.Size = New System.Drawing.Size(119, 19)
        Me.人環.TabIndex = 14
        Me.人環.Text = "人間環境学部"
        Me.人環.UseVisualStyleBackColor = True
        '
        'キャ
        '
        Me.キャ.AutoSize = True
        Me.キャ.Checked = My.MySettings.Default.f6
        Me.キャ.CheckState = System.Windows.Forms.CheckState.Checked
        Me.キャ.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.キャ.Location = New System.Drawing.Point(16, 150)
        Me.キャ.Name = "キャ"
        Me.キャ.Size = New System.Drawing.Size(160, 19)
        Me.キャ.TabIndex = 15
        Me.キャ.Text = "キャリアデザイン学部"
        Me.キャ.UseVisualStyleBackColor = True
        '
        'GIS
        '
        Me.GIS.AutoSize = True
        Me.GIS.Checked = My.MySettings.Default.f7
        Me.GIS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GIS.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GIS.Location = New System.Drawing.Point(16, 175)
        Me.GIS.Name = "GIS"
        Me.GIS.Size = New System.Drawing.Size(52, 19)
        Me.GIS.TabIndex = 16
        Me.GIS.Text = "GIS"
        Me.GIS.UseVisualStyleBackColor = True
        '
        '経済
        '
        Me.経済.AutoSize = True
        Me.経済.Checked = My.MySettings.Default.f8
        Me.経済.CheckState = System.Windows.Forms.CheckState.Checked
        Me.経済.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.経済.Location = New System.Drawing.Point(16, 200)
        Me.経済.Name = "経済"
        Me.経済.Size = New System.Drawing.Size(89, 19)
        Me.経済.TabIndex = 17
        Me.経済.Text = "経済学部"
        Me.経済.UseVisualStyleBackColor = True
        '
        '社会
        '
        Me.社会.AutoSize = True
        Me.社会.Checked = My.MySettings.Default.f9
        Me.社会.CheckState = System.Windows.Forms.CheckState.Checked
        Me.社会.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.社会.Location = New System.Drawing.Point(214, 25)
        Me.社会.Name = "社会"
        Me.社会.Size = New System.Drawing.Size(89, 19)
        Me.社会.TabIndex = 18
        Me.社会.Text = "社会学部"
        Me.社会.UseVisualStyleBackColor = True
        '
        '現福
        '
        Me.現福.AutoSize = True
        Me.現福.Checked = My.MySettings.Default.f10
        Me.現福.CheckState = System.Windows.Forms.CheckState.Checked
        Me.現福.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.現福.Location = New System.Drawing.Point(214, 50)
        Me.現福.Name = "現福"
        Me.現福.Size = New System.Drawing.Size(119, 19)
        Me.現福.TabIndex = 19
        Me.現福.Text = "現代福祉学部"
        Me.現福.UseVisualStyleBackColor = True
        '
        'ス健
        '
        Me.ス健.AutoSize = True
        Me.ス健.Checked = My.MySettings.Default.f11
        Me.ス健.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ス健.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ス健.Location = New System.Drawing.Point(214, 75)
        Me.ス健.Name = "ス健"
        Me.ス健.Size = New System.Drawing.Size(142, 19)
        Me.ス健.TabIndex = 20
        Me.ス健.Text = "スポーツ健康学部"
        Me.ス健.UseVisualStyleBackColor = True
        '
        '情報
        '
        Me.情報.AutoSize = True
        Me.情報.Checked = My.MySettings.Default.f12
        Me.情報.CheckState = System.Windows.Forms.CheckState.Checked
        Me.情報.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.情報.Location = New System.Drawing.Point(214, 100)
        Me.情報.Name = "情報"
        Me.情報.Size = New System.Drawing.Size(89, 19)
        Me.情報.TabIndex = 21
        Me.情報.Text = "情報学部"
        Me.情報.UseVisualStyleBackColor = True
        '
        '生命
        '
        Me.生命.AutoSize = True
        Me.生命.Checked = My.MySettings.Default.f14
        Me.生命.CheckState = System.Windows.Forms.CheckState.Checked
        Me.生命.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f14", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.生命.Location = New System.Drawing.Point(214, 150)
        Me.生命.Name = "生命"
        Me.生命.Size = New System.Drawing.Size(119, 19)
        Me.生命.TabIndex = 23
        Me.生命.Text = "生命科学学部"
        Me.生命.UseVisualStyleBackColor = True
        '
        'デ工
        '
        Me.デ工.AutoSize = True
        Me.デ工.Checked = My.MySettings.Default.f15
        Me.デ工.CheckState = System.Windows.Forms.CheckState.Checked
        Me.デ工.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f15", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.デ工.Location = New System.Drawing.Point(214, 175)
        Me.デ工.Name = "デ工"
        Me.デ工.Size = New System.Drawing.Size(143, 19)
        Me.デ工.TabIndex = 24
        Me.デ工.Text = "デザイン工学学部"
        Me.デ工.UseVisualStyleBackColor = True
        '
        'その他
        '
        Me.その他.AutoSize = True
        Me.その他.Checked = My.MySettings.Default.f16
        Me.その他.CheckState = System.Windows.Forms.CheckState.Checked
        Me.その他.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "f16", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.その他.Location = New System.Drawing.Point(214, 200)
        Me.その他.Name = "その他"
        Me.その他.Size = New System.Drawing.Size(72, 19)
        Me.その他.TabIndex = 26
        Me.その他.Text = "その他"
        Me.その他.UseVisualStyleBackColor = True
        '
        'pno
        '
        Me.pno.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "pno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.pno.Location = New System.Drawing.Point(854, 47)
        Me.pno.Name = "pno"
        Me.pno.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.pno.Size = New System.Drawing.Size(147, 22)
        Me.pno.TabIndex = 7
        Me.pno.Text = My.MySettings.Default.pno
        Me.ToolTip1.SetToolTip(Me.pno, resources.GetString("pno.ToolTip"))
        '
        'hname
        '
        Me.hname.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "hname", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.hname.Location = New System.Drawing.Point(853, 79)
        Me.hname.Name = "hname"
        Me.hname.Size = New System.Drawing.Size(148, 22)
        Me.hname.TabIndex = 3
        Me.hname.Text = My.MySettings.Default.hname
        Me.ToolTip1.SetToolTip(Me.hname, "ハンドル名は全角8文字までの長さで設定して下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ハンドル名は検索結果に表示されるので、他人が不快に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "感じるような不適" & _
        "切な名前を設定しないで下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ハンドル名は、後から変更することができます。また、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "複数の人が同じ名前のハンドル名を設定することができます。")
        '
        'id
        '
        Me.id.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "id", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.id.Location = New System.Drawing.Point(853, 13)
        Me.id.Name = "id"
        Me.id.Size = New System.Drawing.Size(148, 22)
        Me.id.TabIndex = 2
        Me.id.Text = My.MySettings.Default.id
        Me.ToolTip1.SetToolTip(Me.id, "青葉学院の学生の方は7桁の学生証番号を入力して下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここで入力したデータを元に学部、入学年度を計算します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "青葉学院の学生以外の方で、青葉学院の学生証番号以外を設定した場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "学部は「その他」、入学年度は「1999年」として扱われます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "なお、学生証番号は、検索の際に検索結果に表示されることはありません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        '全ての年
        '
        Me.全ての年.AutoSize = True
        Me.全ての年.Checked = True
        Me.全ての年.Location = New System.Drawing.Point(16, 22)
        Me.全ての年.Name = "全ての年"
        Me.全ての年.Size = New System.Drawing.Size(86, 19)
        Me.全ての年.TabIndex = 37
        Me.全ての年.TabStop = True
        Me.全ての年.Text = "全ての年"
        Me.全ての年.UseVisualStyleBackColor = True
        '
        '指定した年以降
        '
        Me.指定した年以降.AutoSize = True
        Me.指定した年以降.Location = New System.Drawing.Point(214, 48)
        Me.指定した年以降.Name = "指定した年以降"
        Me.指定した年以降.Size = New System.Drawing.Size(129, 19)
        Me.指定した年以降.TabIndex = 38
        Me.指定した年以降.Text = "指定した年以降"
        Me.指定した年以降.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 1000000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1187, 731)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.新規登録)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ハンドル名変更)
        Me.Controls.Add(Me.pno)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.hname)
        Me.Controls.Add(Me.id)
        Me.Controls.Add(Me.mikatype起動)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "Form1"
        Me.Text = "Mikaranking　ver1.0 2015/07/14"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mikatype起動 As System.Windows.Forms.Button
    Friend WithEvents id As System.Windows.Forms.TextBox
    Friend WithEvents hname As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pno As System.Windows.Forms.TextBox
    Friend WithEvents ハンドル名変更 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents 法 As System.Windows.Forms.CheckBox
    Friend WithEvents 文 As System.Windows.Forms.CheckBox
    Friend WithEvents 経営 As System.Windows.Forms.CheckBox
    Friend WithEvents 国文 As System.Windows.Forms.CheckBox
    Friend WithEvents 人環 As System.Windows.Forms.CheckBox
    Friend WithEvents キャ As System.Windows.Forms.CheckBox
    Friend WithEvents GIS As System.Windows.Forms.CheckBox
    Friend WithEvents 経済 As System.Windows.Forms.CheckBox
    Friend WithEvents 社会 As System.Windows.Forms.CheckBox
    Friend WithEvents 現福 As System.Windows.Forms.CheckBox
    Friend WithEvents ス健 As System.Windows.Forms.CheckBox
    Friend WithEvents 情報 As System.Windows.Forms.CheckBox
    Friend WithEvents 理工 As System.Windows.Forms.CheckBox
    Friend WithEvents 生命 As System.Windows.Forms.CheckBox
    Friend WithEvents デ工 As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents その他 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents 入学年度 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents 全て表示 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents 上位 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents 前後 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents 英単語順位 As System.Windows.Forms.CheckBox
    Friend WithEvents 英単語履歴 As System.Windows.Forms.CheckBox
    Friend WithEvents 日本語順位 As System.Windows.Forms.CheckBox
    Friend WithEvents 日本語履歴 As System.Windows.Forms.CheckBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents 指定した年 As System.Windows.Forms.RadioButton
    Friend WithEvents 指定した年以前 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents 新規登録 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents 指定した年以降 As System.Windows.Forms.RadioButton
    Friend WithEvents 全ての年 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
