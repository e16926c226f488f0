<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントリストをクリーンアップします。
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Process1 = New System.Diagnostics.Process()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.AllowDrop = True
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(430, 325)
        Me.TextBox1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(21, -1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(15, 76)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "c"
        Me.ToolTip1.SetToolTip(Me.Button1, "ド")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(46, -1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(15, 76)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "d"
        Me.ToolTip1.SetToolTip(Me.Button2, "レ")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(71, -1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(15, 76)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "e"
        Me.ToolTip1.SetToolTip(Me.Button3, "ミ")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(96, -1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(15, 76)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "f"
        Me.ToolTip1.SetToolTip(Me.Button4, "ファ")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(121, -1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(15, 76)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "g"
        Me.ToolTip1.SetToolTip(Me.Button5, "ソ")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(146, -1)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(15, 76)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "a"
        Me.ToolTip1.SetToolTip(Me.Button6, "ラ")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(171, -1)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(15, 76)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "b"
        Me.ToolTip1.SetToolTip(Me.Button7, "シ")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(12, 461)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(23, 23)
        Me.Button8.TabIndex = 14
        Me.Button8.Text = "+"
        Me.ToolTip1.SetToolTip(Me.Button8, "半音上げ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　音符の後につけて、半音上げます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　++はありません。")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(41, 461)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(23, 23)
        Me.Button9.TabIndex = 17
        Me.Button9.Text = "-"
        Me.ToolTip1.SetToolTip(Me.Button9, "半音下げ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　音符の後につけて、半下げします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　-- はありません。")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(12, 490)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(23, 23)
        Me.Button10.TabIndex = 15
        Me.Button10.Text = "r"
        Me.ToolTip1.SetToolTip(Me.Button10, "休符" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　指定した時間のあいだ、音を鳴らしません。")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(12, 434)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 23)
        Me.Button11.TabIndex = 13
        Me.Button11.Text = "^"
        Me.ToolTip1.SetToolTip(Me.Button11, "タイ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　指定の時間のあいだ、直前の音を延ばします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　「c4^4」は「c2」に等しくなります。(意味はないですが" & _
                ")")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(41, 433)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(23, 23)
        Me.Button12.TabIndex = 16
        Me.Button12.Text = "."
        Me.ToolTip1.SetToolTip(Me.Button12, "付点" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　音符の直後に付けて、音長を長くします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　c+4.  " & _
                " は c+4^8    に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　c+4.." & _
                "  は c+4^8^16 に等しくなります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  c+4..." & _
                " はありません。")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(41, 490)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(23, 23)
        Me.Button13.TabIndex = 18
        Me.Button13.Text = "&"
        Me.ToolTip1.SetToolTip(Me.Button13, "スラー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(実験的に導入)" & _
                        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　スラーとは「音と音とを滑らかにつなげて演奏すること」です" & _
                        "(Wikipediaより引用)。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ためしに「o4 c2 & o5 c2」とでも入力して、音がぴゅううと鳴る" & _
                        "のを確かめてネ！" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　なんとなく便利そうなので入れましたが、私" & _
                        "には使いこなす自信がありません。")
        Me.Button13.UseMnemonic = False
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(70, 434)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(23, 23)
        Me.Button14.TabIndex = 19
        Me.Button14.Text = "o"
        Me.ToolTip1.SetToolTip(Me.Button14, resources.GetString("Button14.ToolTip"))
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(70, 461)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(23, 23)
        Me.Button15.TabIndex = 20
        Me.Button15.Text = ">"
        Me.ToolTip1.SetToolTip(Me.Button15, "オクターブ上げ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　オクターブが 6 を超える" & _
                        "と「>」というエラーが出ます。")
        Me.Button15.UseMnemonic = False
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(70, 490)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(23, 23)
        Me.Button16.TabIndex = 21
        Me.Button16.Text = "<"
        Me.ToolTip1.SetToolTip(Me.Button16, "オクターブ下げ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　オクターブが 1 を下回ると「<」というエラーが出ます。")
        Me.Button16.UseMnemonic = False
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(99, 433)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(23, 23)
        Me.Button17.TabIndex = 22
        Me.Button17.Text = "t"
        Me.ToolTip1.SetToolTip(Me.Button17, "テンポ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　テンポです。大きいほど速くなります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ゲーム中" & _
                        "にタイムが100を切ったとき、テンポは 10 上昇します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　通常 #0 (1トラック目) " & _
                        "にのみ入れます。")
        Me.Button17.UseMnemonic = False
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(99, 461)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(23, 23)
        Me.Button18.TabIndex = 23
        Me.Button18.Text = "w"
        Me.ToolTip1.SetToolTip(Me.Button18, "全体の音量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　全体の音量です。255を入れると「うるさい」と言われます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　通常 #0 (1" & _
                        "トラック目) にのみ入れます。")
        Me.Button18.UseMnemonic = False
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(99, 490)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(23, 23)
        Me.Button19.TabIndex = 24
        Me.Button19.Text = "v"
        Me.ToolTip1.SetToolTip(Me.Button19, "各チャンネルの音量(の倍率)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各チャンネルの音量を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　実際になる音量は、25" & _
                        "6 = 100% とする、全体の音量からの比率です。")
        Me.Button19.UseMnemonic = False
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(128, 433)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(23, 23)
        Me.Button20.TabIndex = 25
        Me.Button20.Text = "y"
        Me.ToolTip1.SetToolTip(Me.Button20, "スピーカー位置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　音が右から聞こえるか左から聞こえるかを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　10" & _
                        " を中心として、数値を減らすと右側の、増やすと左側の音量が大きくなります。")
        Me.Button20.UseMnemonic = False
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(128, 461)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(23, 23)
        Me.Button21.TabIndex = 26
        Me.Button21.Text = "l"
        Me.ToolTip1.SetToolTip(Me.Button21, "デフォルトの音長" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　これは小文字のエルです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                        "　音符の後に数値を入れなかったときの音長を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                        "　すなわち、「l16 cdefg」は「c16d16e16f16g16」に等しくなります。")
        Me.Button21.UseMnemonic = False
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(128, 490)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(23, 23)
        Me.Button22.TabIndex = 27
        Me.Button22.Text = "#"
        Me.ToolTip1.SetToolTip(Me.Button22, resources.GetString("Button22.ToolTip"))
        Me.Button22.UseMnemonic = False
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(157, 433)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(23, 23)
        Me.Button23.TabIndex = 28
        Me.Button23.Text = "@"
        Me.ToolTip1.SetToolTip(Me.Button23, resources.GetString("Button23.ToolTip"))
        Me.Button23.UseMnemonic = False
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(157, 461)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(23, 23)
        Me.Button24.TabIndex = 29
        Me.Button24.Text = "q"
        Me.ToolTip1.SetToolTip(Me.Button24, resources.GetString("Button24.ToolTip"))
        Me.Button24.UseMnemonic = False
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(157, 490)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(23, 23)
        Me.Button25.TabIndex = 30
        Me.Button25.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Button25, "移調" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　このコマンドはSMWには組み込まれていますが、入れてません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　なぜなら、SMW のプログラムに入っている移調コマンドを使うと、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　効果音の音程も変わってしまうからです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　まあ、これを利用してヨッシーの「ヨッシー！」を「ヨッシー(高倉健)」に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　することもできなくはないですが、少なくとも私はやりません。")
        Me.Button25.UseMnemonic = False
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(186, 433)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(23, 23)
        Me.Button26.TabIndex = 31
        Me.Button26.Text = "/"
        Me.ToolTip1.SetToolTip(Me.Button26, "移調イントロの終わり" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　イントロと本題との境目を設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　「A / B C」と書いたとき、「A B C B C ..」と音楽が流れます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　各チャンネルに1個だけ配置します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　イントロがいらないときは配置しないでください。")
        Me.Button26.UseMnemonic = False
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(186, 461)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(23, 23)
        Me.Button27.TabIndex = 32
        Me.Button27.Text = "$"
        Me.ToolTip1.SetToolTip(Me.Button27, resources.GetString("Button27.ToolTip"))
        Me.Button27.UseMnemonic = False
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(186, 490)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(23, 23)
        Me.Button28.TabIndex = 33
        Me.Button28.Text = "["
        Me.ToolTip1.SetToolTip(Me.Button28, resources.GetString("Button28.ToolTip"))
        Me.Button28.UseMnemonic = False
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(215, 434)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(23, 23)
        Me.Button29.TabIndex = 34
        Me.Button29.Text = "]"
        Me.ToolTip1.SetToolTip(Me.Button29, resources.GetString("Button29.ToolTip"))
        Me.Button29.UseMnemonic = False
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(215, 490)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(23, 23)
        Me.Button30.TabIndex = 35
        Me.Button30.Text = "{"
        Me.ToolTip1.SetToolTip(Me.Button30, "三連符" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　三連符を置きたくなったときに囲みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　プログラム的には、カッコの中の音長を 2/3 にしているだけです。")
        Me.Button30.UseMnemonic = False
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(244, 434)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(23, 23)
        Me.Button31.TabIndex = 36
        Me.Button31.Text = "}"
        Me.ToolTip1.SetToolTip(Me.Button31, "三連符" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　三連符を置きたくなったときに囲みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　プログラム的には、カッコの中の音長を 2/3 にしているだけです。")
        Me.Button31.UseMnemonic = False
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(244, 461)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(23, 23)
        Me.Button32.TabIndex = 37
        Me.Button32.Text = "!"
        Me.ToolTip1.SetToolTip(Me.Button32, "強制終了" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　終了を強制します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　この記号より下の内容は反映されません。")
        Me.Button32.UseMnemonic = False
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(244, 490)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(23, 23)
        Me.Button33.TabIndex = 38
        Me.Button33.Text = ";"
        Me.ToolTip1.SetToolTip(Me.Button33, "コメント" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　この記号から行末までをコメントとします。内容は反映され" & _
                "ません。")
        Me.Button33.UseMnemonic = False
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(273, 433)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(23, 23)
        Me.Button34.TabIndex = 39
        Me.Button34.Text = "p"
        Me.ToolTip1.SetToolTip(Me.Button34, "ビブラート" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　ビブラートとは「音を伸ばし" & _
                "ながらその音を基準に声を震わせること」です" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(Wikipediaより引用" & _
                ")。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　このコマンドは波長と強さの2つの引数を設定する必要があります" & _
                "。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　どれくらいの数値を入れるとどういう効果が出るのかは、知りません" & _
                "。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　ビブラートを無効にするときには「p0,0」と入力して下さい。")
        Me.Button34.UseMnemonic = False
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button35.Location = New System.Drawing.Point(547, 396)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(23, 23)
        Me.Button35.TabIndex = 12
        Me.Button35.Text = "↓"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Enabled = False
        Me.Button36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button36.Location = New System.Drawing.Point(546, 490)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(23, 23)
        Me.Button36.TabIndex = 40
        Me.Button36.Text = "↑"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(448, 92)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(113, 39)
        Me.Button37.TabIndex = 10
        Me.Button37.Text = "addmusicの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "manual.txtを見る"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.FileName = "./manual.txt"
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(453, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 48)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "閉じる時には、ちゃんと" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "とテキストボックスの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内容をコピーしたか" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(449, 63)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(113, 23)
        Me.Button38.TabIndex = 9
        Me.Button38.Text = "確認フォームを表示"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(215, 461)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(23, 23)
        Me.Button39.TabIndex = 41
        Me.Button39.Text = "*"
        Me.ToolTip1.SetToolTip(Me.Button39, "ループの再利用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(実験的に導入)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "　「直前の」ループ内のデータを再利用して、容量を小さくする" & _
                "ためのコマンドです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　たとえば、「cdefgab cc cdefgab dd」のようなデータを「[c" & _
                "defgab]1 cc *1 dd」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　と記述することができます。注意、このコマンドによる音色の変化はありま" & _
                "すが、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　オクターブの変化は「ありません」。バグが見つかったら報告なさい。")
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Enabled = False
        Me.Button41.Location = New System.Drawing.Point(449, 314)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(44, 23)
        Me.Button41.TabIndex = 44
        Me.Button41.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.Button41, "最初から書き直し")
        Me.Button41.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(323, 492)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(217, 19)
        Me.TextBox2.TabIndex = 42
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(273, 490)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(44, 23)
        Me.Button40.TabIndex = 43
        Me.Button40.Text = "適用"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(499, 314)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(63, 23)
        Me.Button42.TabIndex = 45
        Me.Button42.Text = "ロック解除"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Enabled = False
        Me.Button43.Location = New System.Drawing.Point(499, 285)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(63, 23)
        Me.Button43.TabIndex = 46
        Me.Button43.Text = "ロック"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"音を入れたい", "　c～bをクリックしてください", "記号を使いたい", "　↓ボタンをクリックしてください", "コメントを入れたい", "　;をクリックして、テキストボックスに", "　文字列をいれて適用を押し" & _
                "てください", "エキスポートしたい", "　入力されたテキストをコピペしてください。"})
        Me.ComboBox1.Location = New System.Drawing.Point(215, 343)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(227, 20)
        Me.ComboBox1.TabIndex = 47
        Me.ComboBox1.Text = "ヘルプ"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 343)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(197, 76)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "指定した時間のあいだ、音を鳴らします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自分の想定している音が鳴らないこ" & _
                "ともありますが、仕様です。")
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(215, 369)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(23, 23)
        Me.Button44.TabIndex = 49
        Me.Button44.Text = "0"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(244, 369)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(23, 23)
        Me.Button45.TabIndex = 50
        Me.Button45.Text = "1"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(273, 369)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(23, 23)
        Me.Button46.TabIndex = 51
        Me.Button46.Text = "2"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(302, 369)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(23, 23)
        Me.Button47.TabIndex = 52
        Me.Button47.Text = "3"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(331, 369)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(23, 23)
        Me.Button48.TabIndex = 53
        Me.Button48.Text = "4"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(215, 395)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(23, 23)
        Me.Button49.TabIndex = 54
        Me.Button49.Text = "5"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(244, 395)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(23, 23)
        Me.Button50.TabIndex = 55
        Me.Button50.Text = "6"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(273, 395)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(23, 23)
        Me.Button51.TabIndex = 56
        Me.Button51.Text = "7"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(302, 395)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(23, 23)
        Me.Button52.TabIndex = 57
        Me.Button52.Text = "8"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(331, 395)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(23, 23)
        Me.Button53.TabIndex = 58
        Me.Button53.Text = "9"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(574, 428)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "マリオ4BGM作成支援ツール？100"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button

End Class
