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
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.textDelete_Button = New System.Windows.Forms.Button()
        Me.appClose_Button = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Daibunrui_ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.HozonNen_TextBox18 = New System.Windows.Forms.TextBox()
        Me.Koumoku_L_TextBox6 = New System.Windows.Forms.TextBox()
        Me.Koumoku_L_TextBox5 = New System.Windows.Forms.TextBox()
        Me.Koumoku_L_TextBox4 = New System.Windows.Forms.TextBox()
        Me.Bunsyo_TextBox3 = New System.Windows.Forms.TextBox()
        Me.Tab2_Daibunrui_ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Tab2_HozonNen_TextBox18 = New System.Windows.Forms.TextBox()
        Me.Tab2_Koumoku_L_TextBox6 = New System.Windows.Forms.TextBox()
        Me.Tab2_Koumoku_L_TextBox5 = New System.Windows.Forms.TextBox()
        Me.Tab2_Koumoku_L_TextBox4 = New System.Windows.Forms.TextBox()
        Me.Tab2_Bunsyo_TextBox3 = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Grey_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Green_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Yellow_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Blue_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Red_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Kaisyamei_TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Cabine_ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Motidasi_TextBox22 = New System.Windows.Forms.TextBox()
        Me.Kanrisya_TextBox21 = New System.Windows.Forms.TextBox()
        Me.Bukamei_TextBox20 = New System.Windows.Forms.TextBox()
        Me.Haikiyotei_TextBox19 = New System.Windows.Forms.TextBox()
        Me.Bunsatu_TextBox17 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Koumoku_S_TextBox16 = New System.Windows.Forms.TextBox()
        Me.Koumoku_S_TextBox15 = New System.Windows.Forms.TextBox()
        Me.Koumoku_S_TextBox14 = New System.Windows.Forms.TextBox()
        Me.Koumoku_S_TextBox13 = New System.Windows.Forms.TextBox()
        Me.Koumoku_S_TextBox12 = New System.Windows.Forms.TextBox()
        Me.Koumoku_S_TextBox11 = New System.Windows.Forms.TextBox()
        Me.Koumoku_S_TextBox10 = New System.Windows.Forms.TextBox()
        Me.Koumoku_S_TextBox9 = New System.Windows.Forms.TextBox()
        Me.Koumoku_S_TextBox8 = New System.Windows.Forms.TextBox()
        Me.Koumoku_S_TextBox7 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Tab2_Grey_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Tab2_Green_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Tab2_Yellow_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Tab2_Blue_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Tab2_Red_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Tab2_Kaisyamei_TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Tab2_Cabine_ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Tab2_Motidasi_TextBox22 = New System.Windows.Forms.TextBox()
        Me.Tab2_Kanrisya_TextBox21 = New System.Windows.Forms.TextBox()
        Me.Tab2_Bukamei_TextBox20 = New System.Windows.Forms.TextBox()
        Me.Tab2_Haikiyotei_TextBox19 = New System.Windows.Forms.TextBox()
        Me.Tab2_Bunsatu_TextBox17 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Tab2_Koumoku_S_TextBox16 = New System.Windows.Forms.TextBox()
        Me.Tab2_Koumoku_S_TextBox15 = New System.Windows.Forms.TextBox()
        Me.Tab2_Koumoku_S_TextBox14 = New System.Windows.Forms.TextBox()
        Me.Tab2_Koumoku_S_TextBox13 = New System.Windows.Forms.TextBox()
        Me.Tab2_Koumoku_S_TextBox12 = New System.Windows.Forms.TextBox()
        Me.Tab2_Koumoku_S_TextBox11 = New System.Windows.Forms.TextBox()
        Me.Tab2_Koumoku_S_TextBox10 = New System.Windows.Forms.TextBox()
        Me.Tab2_Koumoku_S_TextBox9 = New System.Windows.Forms.TextBox()
        Me.Tab2_Koumoku_S_TextBox8 = New System.Windows.Forms.TextBox()
        Me.Tab2_Koumoku_S_TextBox7 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(13, 495)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(62, 23)
        Me.OK_Button.TabIndex = 32
        Me.OK_Button.Text = "決定"
        Me.ToolTip1.SetToolTip(Me.OK_Button, "入力した内容が反映され、エクセルテンプレートファイルが起動します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "編集が完了した場合は、そのまま" & _
                "エクセルテンプレートファイルから印刷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'textDelete_Button
        '
        Me.textDelete_Button.Location = New System.Drawing.Point(98, 495)
        Me.textDelete_Button.Name = "textDelete_Button"
        Me.textDelete_Button.Size = New System.Drawing.Size(102, 23)
        Me.textDelete_Button.TabIndex = 33
        Me.textDelete_Button.Text = "入力テキスト削除"
        Me.ToolTip1.SetToolTip(Me.textDelete_Button, "入力した内容をすべてクリアします。")
        Me.textDelete_Button.UseVisualStyleBackColor = True
        '
        'appClose_Button
        '
        Me.appClose_Button.Location = New System.Drawing.Point(223, 495)
        Me.appClose_Button.Name = "appClose_Button"
        Me.appClose_Button.Size = New System.Drawing.Size(66, 23)
        Me.appClose_Button.TabIndex = 34
        Me.appClose_Button.Text = "終了"
        Me.ToolTip1.SetToolTip(Me.appClose_Button, "アプリケーションを終了します。")
        Me.appClose_Button.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 6000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'Daibunrui_ComboBox2
        '
        Me.Daibunrui_ComboBox2.FormattingEnabled = True
        Me.Daibunrui_ComboBox2.Items.AddRange(New Object() {"設計", "総務管理", "経理管理", "原価管理"})
        Me.Daibunrui_ComboBox2.Location = New System.Drawing.Point(104, 40)
        Me.Daibunrui_ComboBox2.MaxLength = 50
        Me.Daibunrui_ComboBox2.Name = "Daibunrui_ComboBox2"
        Me.Daibunrui_ComboBox2.Size = New System.Drawing.Size(159, 20)
        Me.Daibunrui_ComboBox2.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.Daibunrui_ComboBox2, "選択内容によって「保存年限」項目の年数が自動設定されます。")
        '
        'HozonNen_TextBox18
        '
        Me.HozonNen_TextBox18.Location = New System.Drawing.Point(104, 561)
        Me.HozonNen_TextBox18.MaxLength = 50
        Me.HozonNen_TextBox18.Name = "HozonNen_TextBox18"
        Me.HozonNen_TextBox18.Size = New System.Drawing.Size(159, 19)
        Me.HozonNen_TextBox18.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.HozonNen_TextBox18, "「大分類」、「文書種類」、「項目(大)」項目の入力内容によって" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "出力される年数が自動で設定されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "また、設定された年数を自動で「廃棄予" & _
                "定年月」項目の現在の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "西暦に加算します。")
        '
        'Koumoku_L_TextBox6
        '
        Me.Koumoku_L_TextBox6.Location = New System.Drawing.Point(94, 68)
        Me.Koumoku_L_TextBox6.MaxLength = 50
        Me.Koumoku_L_TextBox6.Name = "Koumoku_L_TextBox6"
        Me.Koumoku_L_TextBox6.Size = New System.Drawing.Size(159, 19)
        Me.Koumoku_L_TextBox6.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.Koumoku_L_TextBox6, "入力文字列の中に、「情報」、「機密」、「セキュリティ」、「受注」、「発注」、「原価」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "、「経費」、「請求」のキーワードが含まれていた場合には、「保存年限」項目の年数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に""永""の文字と、「非持ち出し/(秘)」項目に""秘""の文字を自動で出力します。")
        '
        'Koumoku_L_TextBox5
        '
        Me.Koumoku_L_TextBox5.Location = New System.Drawing.Point(94, 43)
        Me.Koumoku_L_TextBox5.MaxLength = 50
        Me.Koumoku_L_TextBox5.Name = "Koumoku_L_TextBox5"
        Me.Koumoku_L_TextBox5.Size = New System.Drawing.Size(159, 19)
        Me.Koumoku_L_TextBox5.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.Koumoku_L_TextBox5, "入力文字列の中に、「情報」、「機密」、「セキュリティ」、「受注」、「発注」、「原価」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "、「経費」、「請求」のキーワードが含まれていた場合には、「保存年限」項目の年数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に""永""の文字と、「非持ち出し/(秘)」項目に""秘""の文字を自動で出力します。")
        '
        'Koumoku_L_TextBox4
        '
        Me.Koumoku_L_TextBox4.Location = New System.Drawing.Point(94, 18)
        Me.Koumoku_L_TextBox4.MaxLength = 50
        Me.Koumoku_L_TextBox4.Name = "Koumoku_L_TextBox4"
        Me.Koumoku_L_TextBox4.Size = New System.Drawing.Size(159, 19)
        Me.Koumoku_L_TextBox4.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.Koumoku_L_TextBox4, "入力文字列の中に、「情報」、「機密」、「セキュリティ」、「受注」、「発注」、「原価」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "、「経費」、「請求」のキーワードが含まれていた場合には、「保存年限」項目の年数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に""永""の文字と、「非持ち出し/(秘)」項目に""秘""の文字を自動で出力します。")
        '
        'Bunsyo_TextBox3
        '
        Me.Bunsyo_TextBox3.Location = New System.Drawing.Point(104, 65)
        Me.Bunsyo_TextBox3.MaxLength = 50
        Me.Bunsyo_TextBox3.Name = "Bunsyo_TextBox3"
        Me.Bunsyo_TextBox3.Size = New System.Drawing.Size(159, 19)
        Me.Bunsyo_TextBox3.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.Bunsyo_TextBox3, "入力文字列の中に、「情報」、「機密」、「セキュリティ」、「受注」、「発注」、「原価」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "、「経費」、「請求」のキーワードが含まれていた場合には、「保存年限」項目の年数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に""永""の文字と、「非持ち出し/(秘)」項目に""秘""の文字を自動で出力します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Tab2_Daibunrui_ComboBox2
        '
        Me.Tab2_Daibunrui_ComboBox2.FormattingEnabled = True
        Me.Tab2_Daibunrui_ComboBox2.Items.AddRange(New Object() {"設計", "総務管理", "経理管理", "原価管理"})
        Me.Tab2_Daibunrui_ComboBox2.Location = New System.Drawing.Point(104, 40)
        Me.Tab2_Daibunrui_ComboBox2.MaxLength = 50
        Me.Tab2_Daibunrui_ComboBox2.Name = "Tab2_Daibunrui_ComboBox2"
        Me.Tab2_Daibunrui_ComboBox2.Size = New System.Drawing.Size(159, 20)
        Me.Tab2_Daibunrui_ComboBox2.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.Tab2_Daibunrui_ComboBox2, "選択内容によって「保存年限」項目の年数が自動設定されます。")
        '
        'Tab2_HozonNen_TextBox18
        '
        Me.Tab2_HozonNen_TextBox18.Location = New System.Drawing.Point(104, 561)
        Me.Tab2_HozonNen_TextBox18.MaxLength = 50
        Me.Tab2_HozonNen_TextBox18.Name = "Tab2_HozonNen_TextBox18"
        Me.Tab2_HozonNen_TextBox18.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_HozonNen_TextBox18.TabIndex = 72
        Me.ToolTip1.SetToolTip(Me.Tab2_HozonNen_TextBox18, "「大分類」、「文書種類」、「項目(大)」項目の入力内容によって" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "出力される年数が自動で設定されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "また、設定された年数を自動で「廃棄予" & _
                "定年月」項目の現在の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "西暦に加算します。")
        '
        'Tab2_Koumoku_L_TextBox6
        '
        Me.Tab2_Koumoku_L_TextBox6.Location = New System.Drawing.Point(94, 68)
        Me.Tab2_Koumoku_L_TextBox6.MaxLength = 50
        Me.Tab2_Koumoku_L_TextBox6.Name = "Tab2_Koumoku_L_TextBox6"
        Me.Tab2_Koumoku_L_TextBox6.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Koumoku_L_TextBox6.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.Tab2_Koumoku_L_TextBox6, "入力文字列の中に、「情報」、「機密」、「セキュリティ」、「受注」、「発注」、「原価」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "、「経費」、「請求」のキーワードが含まれていた場合には、「保存年限」項目の年数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に""永""の文字と、「非持ち出し/(秘)」項目に""秘""の文字を自動で出力します。")
        '
        'Tab2_Koumoku_L_TextBox5
        '
        Me.Tab2_Koumoku_L_TextBox5.Location = New System.Drawing.Point(94, 43)
        Me.Tab2_Koumoku_L_TextBox5.MaxLength = 50
        Me.Tab2_Koumoku_L_TextBox5.Name = "Tab2_Koumoku_L_TextBox5"
        Me.Tab2_Koumoku_L_TextBox5.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Koumoku_L_TextBox5.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.Tab2_Koumoku_L_TextBox5, "入力文字列の中に、「情報」、「機密」、「セキュリティ」、「受注」、「発注」、「原価」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "、「経費」、「請求」のキーワードが含まれていた場合には、「保存年限」項目の年数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に""永""の文字と、「非持ち出し/(秘)」項目に""秘""の文字を自動で出力します。")
        '
        'Tab2_Koumoku_L_TextBox4
        '
        Me.Tab2_Koumoku_L_TextBox4.Location = New System.Drawing.Point(94, 18)
        Me.Tab2_Koumoku_L_TextBox4.MaxLength = 50
        Me.Tab2_Koumoku_L_TextBox4.Name = "Tab2_Koumoku_L_TextBox4"
        Me.Tab2_Koumoku_L_TextBox4.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Koumoku_L_TextBox4.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.Tab2_Koumoku_L_TextBox4, "入力文字列の中に、「情報」、「機密」、「セキュリティ」、「受注」、「発注」、「原価」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "、「経費」、「請求」のキーワードが含まれていた場合には、「保存年限」項目の年数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に""永""の文字と、「非持ち出し/(秘)」項目に""秘""の文字を自動で出力します。")
        '
        'Tab2_Bunsyo_TextBox3
        '
        Me.Tab2_Bunsyo_TextBox3.Location = New System.Drawing.Point(104, 65)
        Me.Tab2_Bunsyo_TextBox3.MaxLength = 50
        Me.Tab2_Bunsyo_TextBox3.Name = "Tab2_Bunsyo_TextBox3"
        Me.Tab2_Bunsyo_TextBox3.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Bunsyo_TextBox3.TabIndex = 57
        Me.ToolTip1.SetToolTip(Me.Tab2_Bunsyo_TextBox3, "入力文字列の中に、「情報」、「機密」、「セキュリティ」、「受注」、「発注」、「原価」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "、「経費」、「請求」のキーワードが含まれていた場合には、「保存年限」項目の年数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に""永""の文字と、「非持ち出し/(秘)」項目に""秘""の文字を自動で出力します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(2, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(301, 484)
        Me.TabControl1.TabIndex = 35
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Kaisyamei_TextBox23)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Daibunrui_ComboBox2)
        Me.TabPage1.Controls.Add(Me.Cabine_ComboBox1)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Motidasi_TextBox22)
        Me.TabPage1.Controls.Add(Me.Kanrisya_TextBox21)
        Me.TabPage1.Controls.Add(Me.Bukamei_TextBox20)
        Me.TabPage1.Controls.Add(Me.Haikiyotei_TextBox19)
        Me.TabPage1.Controls.Add(Me.HozonNen_TextBox18)
        Me.TabPage1.Controls.Add(Me.Bunsatu_TextBox17)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Bunsyo_TextBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(293, 459)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1枚目"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Grey_RadioButton)
        Me.GroupBox3.Controls.Add(Me.Green_RadioButton)
        Me.GroupBox3.Controls.Add(Me.Yellow_RadioButton)
        Me.GroupBox3.Controls.Add(Me.Blue_RadioButton)
        Me.GroupBox3.Controls.Add(Me.Red_RadioButton)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 90)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(260, 42)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "図形の色"
        '
        'Grey_RadioButton
        '
        Me.Grey_RadioButton.AutoSize = True
        Me.Grey_RadioButton.Location = New System.Drawing.Point(210, 17)
        Me.Grey_RadioButton.Name = "Grey_RadioButton"
        Me.Grey_RadioButton.Size = New System.Drawing.Size(35, 16)
        Me.Grey_RadioButton.TabIndex = 8
        Me.Grey_RadioButton.TabStop = True
        Me.Grey_RadioButton.Text = "灰"
        Me.Grey_RadioButton.UseVisualStyleBackColor = True
        '
        'Green_RadioButton
        '
        Me.Green_RadioButton.AutoSize = True
        Me.Green_RadioButton.Location = New System.Drawing.Point(166, 17)
        Me.Green_RadioButton.Name = "Green_RadioButton"
        Me.Green_RadioButton.Size = New System.Drawing.Size(35, 16)
        Me.Green_RadioButton.TabIndex = 7
        Me.Green_RadioButton.TabStop = True
        Me.Green_RadioButton.Text = "緑"
        Me.Green_RadioButton.UseVisualStyleBackColor = True
        '
        'Yellow_RadioButton
        '
        Me.Yellow_RadioButton.AutoSize = True
        Me.Yellow_RadioButton.Location = New System.Drawing.Point(119, 17)
        Me.Yellow_RadioButton.Name = "Yellow_RadioButton"
        Me.Yellow_RadioButton.Size = New System.Drawing.Size(35, 16)
        Me.Yellow_RadioButton.TabIndex = 6
        Me.Yellow_RadioButton.TabStop = True
        Me.Yellow_RadioButton.Text = "黄"
        Me.Yellow_RadioButton.UseVisualStyleBackColor = True
        '
        'Blue_RadioButton
        '
        Me.Blue_RadioButton.AutoSize = True
        Me.Blue_RadioButton.Location = New System.Drawing.Point(67, 17)
        Me.Blue_RadioButton.Name = "Blue_RadioButton"
        Me.Blue_RadioButton.Size = New System.Drawing.Size(35, 16)
        Me.Blue_RadioButton.TabIndex = 5
        Me.Blue_RadioButton.TabStop = True
        Me.Blue_RadioButton.Text = "青"
        Me.Blue_RadioButton.UseVisualStyleBackColor = True
        '
        'Red_RadioButton
        '
        Me.Red_RadioButton.AutoSize = True
        Me.Red_RadioButton.Location = New System.Drawing.Point(16, 17)
        Me.Red_RadioButton.Name = "Red_RadioButton"
        Me.Red_RadioButton.Size = New System.Drawing.Size(35, 16)
        Me.Red_RadioButton.TabIndex = 4
        Me.Red_RadioButton.TabStop = True
        Me.Red_RadioButton.Text = "赤"
        Me.Red_RadioButton.UseVisualStyleBackColor = True
        '
        'Kaisyamei_TextBox23
        '
        Me.Kaisyamei_TextBox23.Location = New System.Drawing.Point(104, 686)
        Me.Kaisyamei_TextBox23.MaxLength = 50
        Me.Kaisyamei_TextBox23.Name = "Kaisyamei_TextBox23"
        Me.Kaisyamei_TextBox23.Size = New System.Drawing.Size(159, 19)
        Me.Kaisyamei_TextBox23.TabIndex = 54
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(7, 689)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 12)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "会社名："
        '
        'Cabine_ComboBox1
        '
        Me.Cabine_ComboBox1.FormattingEnabled = True
        Me.Cabine_ComboBox1.Items.AddRange(New Object() {"共通資料", "個人資料"})
        Me.Cabine_ComboBox1.Location = New System.Drawing.Point(104, 15)
        Me.Cabine_ComboBox1.MaxLength = 50
        Me.Cabine_ComboBox1.Name = "Cabine_ComboBox1"
        Me.Cabine_ComboBox1.Size = New System.Drawing.Size(159, 20)
        Me.Cabine_ComboBox1.TabIndex = 32
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 664)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(91, 12)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "非持ち出し/(秘)："
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 639)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(71, 12)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "管理責任者："
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 614)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 12)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "部課名："
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(7, 589)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 12)
        Me.Label16.TabIndex = 43
        Me.Label16.Text = "廃棄予定年月："
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 564)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 12)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "保存年限："
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(7, 539)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 12)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "分冊："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 12)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "文書種類："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 12)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "大分類："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 12)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "キャビネNo："
        '
        'Motidasi_TextBox22
        '
        Me.Motidasi_TextBox22.Location = New System.Drawing.Point(104, 661)
        Me.Motidasi_TextBox22.MaxLength = 50
        Me.Motidasi_TextBox22.Name = "Motidasi_TextBox22"
        Me.Motidasi_TextBox22.Size = New System.Drawing.Size(159, 19)
        Me.Motidasi_TextBox22.TabIndex = 53
        '
        'Kanrisya_TextBox21
        '
        Me.Kanrisya_TextBox21.Location = New System.Drawing.Point(104, 636)
        Me.Kanrisya_TextBox21.MaxLength = 50
        Me.Kanrisya_TextBox21.Name = "Kanrisya_TextBox21"
        Me.Kanrisya_TextBox21.Size = New System.Drawing.Size(159, 19)
        Me.Kanrisya_TextBox21.TabIndex = 52
        '
        'Bukamei_TextBox20
        '
        Me.Bukamei_TextBox20.Location = New System.Drawing.Point(104, 611)
        Me.Bukamei_TextBox20.MaxLength = 50
        Me.Bukamei_TextBox20.Name = "Bukamei_TextBox20"
        Me.Bukamei_TextBox20.Size = New System.Drawing.Size(159, 19)
        Me.Bukamei_TextBox20.TabIndex = 51
        '
        'Haikiyotei_TextBox19
        '
        Me.Haikiyotei_TextBox19.Location = New System.Drawing.Point(104, 586)
        Me.Haikiyotei_TextBox19.MaxLength = 50
        Me.Haikiyotei_TextBox19.Name = "Haikiyotei_TextBox19"
        Me.Haikiyotei_TextBox19.Size = New System.Drawing.Size(159, 19)
        Me.Haikiyotei_TextBox19.TabIndex = 50
        '
        'Bunsatu_TextBox17
        '
        Me.Bunsatu_TextBox17.Location = New System.Drawing.Point(104, 536)
        Me.Bunsatu_TextBox17.MaxLength = 50
        Me.Bunsatu_TextBox17.Name = "Bunsatu_TextBox17"
        Me.Bunsatu_TextBox17.Size = New System.Drawing.Size(159, 19)
        Me.Bunsatu_TextBox17.TabIndex = 47
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Koumoku_S_TextBox16)
        Me.GroupBox2.Controls.Add(Me.Koumoku_S_TextBox15)
        Me.GroupBox2.Controls.Add(Me.Koumoku_S_TextBox14)
        Me.GroupBox2.Controls.Add(Me.Koumoku_S_TextBox13)
        Me.GroupBox2.Controls.Add(Me.Koumoku_S_TextBox12)
        Me.GroupBox2.Controls.Add(Me.Koumoku_S_TextBox11)
        Me.GroupBox2.Controls.Add(Me.Koumoku_S_TextBox10)
        Me.GroupBox2.Controls.Add(Me.Koumoku_S_TextBox9)
        Me.GroupBox2.Controls.Add(Me.Koumoku_S_TextBox8)
        Me.GroupBox2.Controls.Add(Me.Koumoku_S_TextBox7)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 245)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(260, 278)
        Me.GroupBox2.TabIndex = 37
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "項目(小)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(21, 246)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "１０．"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(21, 221)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 12)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "９．"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(21, 196)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 12)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "８．"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(21, 171)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 12)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "７．"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(21, 146)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 12)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "６．"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(21, 121)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 12)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "５．"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(21, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 12)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "４．"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(21, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 12)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "３．"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(21, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 12)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "２．"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(21, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 12)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "１．"
        '
        'Koumoku_S_TextBox16
        '
        Me.Koumoku_S_TextBox16.Location = New System.Drawing.Point(95, 243)
        Me.Koumoku_S_TextBox16.MaxLength = 50
        Me.Koumoku_S_TextBox16.Name = "Koumoku_S_TextBox16"
        Me.Koumoku_S_TextBox16.Size = New System.Drawing.Size(159, 19)
        Me.Koumoku_S_TextBox16.TabIndex = 23
        '
        'Koumoku_S_TextBox15
        '
        Me.Koumoku_S_TextBox15.Location = New System.Drawing.Point(95, 218)
        Me.Koumoku_S_TextBox15.MaxLength = 50
        Me.Koumoku_S_TextBox15.Name = "Koumoku_S_TextBox15"
        Me.Koumoku_S_TextBox15.Size = New System.Drawing.Size(159, 19)
        Me.Koumoku_S_TextBox15.TabIndex = 22
        '
        'Koumoku_S_TextBox14
        '
        Me.Koumoku_S_TextBox14.Location = New System.Drawing.Point(95, 193)
        Me.Koumoku_S_TextBox14.MaxLength = 50
        Me.Koumoku_S_TextBox14.Name = "Koumoku_S_TextBox14"
        Me.Koumoku_S_TextBox14.Size = New System.Drawing.Size(159, 19)
        Me.Koumoku_S_TextBox14.TabIndex = 21
        '
        'Koumoku_S_TextBox13
        '
        Me.Koumoku_S_TextBox13.Location = New System.Drawing.Point(95, 168)
        Me.Koumoku_S_TextBox13.MaxLength = 50
        Me.Koumoku_S_TextBox13.Name = "Koumoku_S_TextBox13"
        Me.Koumoku_S_TextBox13.Size = New System.Drawing.Size(159, 19)
        Me.Koumoku_S_TextBox13.TabIndex = 20
        '
        'Koumoku_S_TextBox12
        '
        Me.Koumoku_S_TextBox12.Location = New System.Drawing.Point(95, 143)
        Me.Koumoku_S_TextBox12.MaxLength = 50
        Me.Koumoku_S_TextBox12.Name = "Koumoku_S_TextBox12"
        Me.Koumoku_S_TextBox12.Size = New System.Drawing.Size(159, 19)
        Me.Koumoku_S_TextBox12.TabIndex = 19
        '
        'Koumoku_S_TextBox11
        '
        Me.Koumoku_S_TextBox11.Location = New System.Drawing.Point(95, 118)
        Me.Koumoku_S_TextBox11.MaxLength = 50
        Me.Koumoku_S_TextBox11.Name = "Koumoku_S_TextBox11"
        Me.Koumoku_S_TextBox11.Size = New System.Drawing.Size(159, 19)
        Me.Koumoku_S_TextBox11.TabIndex = 18
        '
        'Koumoku_S_TextBox10
        '
        Me.Koumoku_S_TextBox10.Location = New System.Drawing.Point(95, 93)
        Me.Koumoku_S_TextBox10.MaxLength = 50
        Me.Koumoku_S_TextBox10.Name = "Koumoku_S_TextBox10"
        Me.Koumoku_S_TextBox10.Size = New System.Drawing.Size(159, 19)
        Me.Koumoku_S_TextBox10.TabIndex = 17
        '
        'Koumoku_S_TextBox9
        '
        Me.Koumoku_S_TextBox9.Location = New System.Drawing.Point(95, 68)
        Me.Koumoku_S_TextBox9.MaxLength = 50
        Me.Koumoku_S_TextBox9.Name = "Koumoku_S_TextBox9"
        Me.Koumoku_S_TextBox9.Size = New System.Drawing.Size(159, 19)
        Me.Koumoku_S_TextBox9.TabIndex = 16
        '
        'Koumoku_S_TextBox8
        '
        Me.Koumoku_S_TextBox8.Location = New System.Drawing.Point(95, 43)
        Me.Koumoku_S_TextBox8.MaxLength = 50
        Me.Koumoku_S_TextBox8.Name = "Koumoku_S_TextBox8"
        Me.Koumoku_S_TextBox8.Size = New System.Drawing.Size(159, 19)
        Me.Koumoku_S_TextBox8.TabIndex = 15
        '
        'Koumoku_S_TextBox7
        '
        Me.Koumoku_S_TextBox7.Location = New System.Drawing.Point(95, 18)
        Me.Koumoku_S_TextBox7.MaxLength = 50
        Me.Koumoku_S_TextBox7.Name = "Koumoku_S_TextBox7"
        Me.Koumoku_S_TextBox7.Size = New System.Drawing.Size(159, 19)
        Me.Koumoku_S_TextBox7.TabIndex = 14
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Koumoku_L_TextBox6)
        Me.GroupBox1.Controls.Add(Me.Koumoku_L_TextBox5)
        Me.GroupBox1.Controls.Add(Me.Koumoku_L_TextBox4)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 138)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 101)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "項目(大)"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.Tab2_Kaisyamei_TextBox23)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Tab2_Daibunrui_ComboBox2)
        Me.TabPage2.Controls.Add(Me.Tab2_Cabine_ComboBox1)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Tab2_Motidasi_TextBox22)
        Me.TabPage2.Controls.Add(Me.Tab2_Kanrisya_TextBox21)
        Me.TabPage2.Controls.Add(Me.Tab2_Bukamei_TextBox20)
        Me.TabPage2.Controls.Add(Me.Tab2_Haikiyotei_TextBox19)
        Me.TabPage2.Controls.Add(Me.Tab2_HozonNen_TextBox18)
        Me.TabPage2.Controls.Add(Me.Tab2_Bunsatu_TextBox17)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.Tab2_Bunsyo_TextBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(293, 459)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2枚目"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Tab2_Grey_RadioButton)
        Me.GroupBox4.Controls.Add(Me.Tab2_Green_RadioButton)
        Me.GroupBox4.Controls.Add(Me.Tab2_Yellow_RadioButton)
        Me.GroupBox4.Controls.Add(Me.Tab2_Blue_RadioButton)
        Me.GroupBox4.Controls.Add(Me.Tab2_Red_RadioButton)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 90)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(260, 42)
        Me.GroupBox4.TabIndex = 58
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "図形の色"
        '
        'Tab2_Grey_RadioButton
        '
        Me.Tab2_Grey_RadioButton.AutoSize = True
        Me.Tab2_Grey_RadioButton.Location = New System.Drawing.Point(210, 17)
        Me.Tab2_Grey_RadioButton.Name = "Tab2_Grey_RadioButton"
        Me.Tab2_Grey_RadioButton.Size = New System.Drawing.Size(35, 16)
        Me.Tab2_Grey_RadioButton.TabIndex = 8
        Me.Tab2_Grey_RadioButton.TabStop = True
        Me.Tab2_Grey_RadioButton.Text = "灰"
        Me.Tab2_Grey_RadioButton.UseVisualStyleBackColor = True
        '
        'Tab2_Green_RadioButton
        '
        Me.Tab2_Green_RadioButton.AutoSize = True
        Me.Tab2_Green_RadioButton.Location = New System.Drawing.Point(166, 17)
        Me.Tab2_Green_RadioButton.Name = "Tab2_Green_RadioButton"
        Me.Tab2_Green_RadioButton.Size = New System.Drawing.Size(35, 16)
        Me.Tab2_Green_RadioButton.TabIndex = 7
        Me.Tab2_Green_RadioButton.TabStop = True
        Me.Tab2_Green_RadioButton.Text = "緑"
        Me.Tab2_Green_RadioButton.UseVisualStyleBackColor = True
        '
        'Tab2_Yellow_RadioButton
        '
        Me.Tab2_Yellow_RadioButton.AutoSize = True
        Me.Tab2_Yellow_RadioButton.Location = New System.Drawing.Point(119, 17)
        Me.Tab2_Yellow_RadioButton.Name = "Tab2_Yellow_RadioButton"
        Me.Tab2_Yellow_RadioButton.Size = New System.Drawing.Size(35, 16)
        Me.Tab2_Yellow_RadioButton.TabIndex = 6
        Me.Tab2_Yellow_RadioButton.TabStop = True
        Me.Tab2_Yellow_RadioButton.Text = "黄"
        Me.Tab2_Yellow_RadioButton.UseVisualStyleBackColor = True
        '
        'Tab2_Blue_RadioButton
        '
        Me.Tab2_Blue_RadioButton.AutoSize = True
        Me.Tab2_Blue_RadioButton.Location = New System.Drawing.Point(67, 17)
        Me.Tab2_Blue_RadioButton.Name = "Tab2_Blue_RadioButton"
        Me.Tab2_Blue_RadioButton.Size = New System.Drawing.Size(35, 16)
        Me.Tab2_Blue_RadioButton.TabIndex = 5
        Me.Tab2_Blue_RadioButton.TabStop = True
        Me.Tab2_Blue_RadioButton.Text = "青"
        Me.Tab2_Blue_RadioButton.UseVisualStyleBackColor = True
        '
        'Tab2_Red_RadioButton
        '
        Me.Tab2_Red_RadioButton.AutoSize = True
        Me.Tab2_Red_RadioButton.Location = New System.Drawing.Point(16, 17)
        Me.Tab2_Red_RadioButton.Name = "Tab2_Red_RadioButton"
        Me.Tab2_Red_RadioButton.Size = New System.Drawing.Size(35, 16)
        Me.Tab2_Red_RadioButton.TabIndex = 4
        Me.Tab2_Red_RadioButton.TabStop = True
        Me.Tab2_Red_RadioButton.Text = "赤"
        Me.Tab2_Red_RadioButton.UseVisualStyleBackColor = True
        '
        'Tab2_Kaisyamei_TextBox23
        '
        Me.Tab2_Kaisyamei_TextBox23.Location = New System.Drawing.Point(104, 686)
        Me.Tab2_Kaisyamei_TextBox23.MaxLength = 50
        Me.Tab2_Kaisyamei_TextBox23.Name = "Tab2_Kaisyamei_TextBox23"
        Me.Tab2_Kaisyamei_TextBox23.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Kaisyamei_TextBox23.TabIndex = 77
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(7, 689)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(47, 12)
        Me.Label21.TabIndex = 71
        Me.Label21.Text = "会社名："
        '
        'Tab2_Cabine_ComboBox1
        '
        Me.Tab2_Cabine_ComboBox1.FormattingEnabled = True
        Me.Tab2_Cabine_ComboBox1.Items.AddRange(New Object() {"共通資料", "個人資料"})
        Me.Tab2_Cabine_ComboBox1.Location = New System.Drawing.Point(104, 15)
        Me.Tab2_Cabine_ComboBox1.MaxLength = 50
        Me.Tab2_Cabine_ComboBox1.Name = "Tab2_Cabine_ComboBox1"
        Me.Tab2_Cabine_ComboBox1.Size = New System.Drawing.Size(159, 20)
        Me.Tab2_Cabine_ComboBox1.TabIndex = 0
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 664)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(91, 12)
        Me.Label22.TabIndex = 69
        Me.Label22.Text = "非持ち出し/(秘)："
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(8, 639)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(71, 12)
        Me.Label23.TabIndex = 68
        Me.Label23.Text = "管理責任者："
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 614)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(47, 12)
        Me.Label24.TabIndex = 67
        Me.Label24.Text = "部課名："
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(7, 589)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(83, 12)
        Me.Label25.TabIndex = 66
        Me.Label25.Text = "廃棄予定年月："
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 564)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(59, 12)
        Me.Label26.TabIndex = 65
        Me.Label26.Text = "保存年限："
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 539)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(35, 12)
        Me.Label27.TabIndex = 64
        Me.Label27.Text = "分冊："
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 68)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 12)
        Me.Label28.TabIndex = 63
        Me.Label28.Text = "文書種類："
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(7, 43)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 12)
        Me.Label29.TabIndex = 62
        Me.Label29.Text = "大分類："
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(8, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(61, 12)
        Me.Label30.TabIndex = 61
        Me.Label30.Text = "キャビネNo："
        '
        'Tab2_Motidasi_TextBox22
        '
        Me.Tab2_Motidasi_TextBox22.Location = New System.Drawing.Point(104, 661)
        Me.Tab2_Motidasi_TextBox22.MaxLength = 50
        Me.Tab2_Motidasi_TextBox22.Name = "Tab2_Motidasi_TextBox22"
        Me.Tab2_Motidasi_TextBox22.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Motidasi_TextBox22.TabIndex = 76
        '
        'Tab2_Kanrisya_TextBox21
        '
        Me.Tab2_Kanrisya_TextBox21.Location = New System.Drawing.Point(104, 636)
        Me.Tab2_Kanrisya_TextBox21.MaxLength = 50
        Me.Tab2_Kanrisya_TextBox21.Name = "Tab2_Kanrisya_TextBox21"
        Me.Tab2_Kanrisya_TextBox21.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Kanrisya_TextBox21.TabIndex = 75
        '
        'Tab2_Bukamei_TextBox20
        '
        Me.Tab2_Bukamei_TextBox20.Location = New System.Drawing.Point(104, 611)
        Me.Tab2_Bukamei_TextBox20.MaxLength = 50
        Me.Tab2_Bukamei_TextBox20.Name = "Tab2_Bukamei_TextBox20"
        Me.Tab2_Bukamei_TextBox20.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Bukamei_TextBox20.TabIndex = 74
        '
        'Tab2_Haikiyotei_TextBox19
        '
        Me.Tab2_Haikiyotei_TextBox19.Location = New System.Drawing.Point(104, 586)
        Me.Tab2_Haikiyotei_TextBox19.MaxLength = 50
        Me.Tab2_Haikiyotei_TextBox19.Name = "Tab2_Haikiyotei_TextBox19"
        Me.Tab2_Haikiyotei_TextBox19.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Haikiyotei_TextBox19.TabIndex = 73
        '
        'Tab2_Bunsatu_TextBox17
        '
        Me.Tab2_Bunsatu_TextBox17.Location = New System.Drawing.Point(104, 536)
        Me.Tab2_Bunsatu_TextBox17.MaxLength = 50
        Me.Tab2_Bunsatu_TextBox17.Name = "Tab2_Bunsatu_TextBox17"
        Me.Tab2_Bunsatu_TextBox17.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Bunsatu_TextBox17.TabIndex = 70
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.Tab2_Koumoku_S_TextBox16)
        Me.GroupBox5.Controls.Add(Me.Tab2_Koumoku_S_TextBox15)
        Me.GroupBox5.Controls.Add(Me.Tab2_Koumoku_S_TextBox14)
        Me.GroupBox5.Controls.Add(Me.Tab2_Koumoku_S_TextBox13)
        Me.GroupBox5.Controls.Add(Me.Tab2_Koumoku_S_TextBox12)
        Me.GroupBox5.Controls.Add(Me.Tab2_Koumoku_S_TextBox11)
        Me.GroupBox5.Controls.Add(Me.Tab2_Koumoku_S_TextBox10)
        Me.GroupBox5.Controls.Add(Me.Tab2_Koumoku_S_TextBox9)
        Me.GroupBox5.Controls.Add(Me.Tab2_Koumoku_S_TextBox8)
        Me.GroupBox5.Controls.Add(Me.Tab2_Koumoku_S_TextBox7)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 245)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(260, 278)
        Me.GroupBox5.TabIndex = 60
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "項目(小)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(21, 246)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 12)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "１０．"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(21, 221)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(21, 12)
        Me.Label32.TabIndex = 25
        Me.Label32.Text = "９．"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(21, 196)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(21, 12)
        Me.Label33.TabIndex = 24
        Me.Label33.Text = "８．"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(21, 171)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(21, 12)
        Me.Label34.TabIndex = 23
        Me.Label34.Text = "７．"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(21, 146)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(21, 12)
        Me.Label35.TabIndex = 22
        Me.Label35.Text = "６．"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(21, 121)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(21, 12)
        Me.Label36.TabIndex = 21
        Me.Label36.Text = "５．"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(21, 96)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(21, 12)
        Me.Label37.TabIndex = 20
        Me.Label37.Text = "４．"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(21, 71)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(21, 12)
        Me.Label38.TabIndex = 19
        Me.Label38.Text = "３．"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(21, 46)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(21, 12)
        Me.Label39.TabIndex = 18
        Me.Label39.Text = "２．"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(21, 21)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(21, 12)
        Me.Label40.TabIndex = 17
        Me.Label40.Text = "１．"
        '
        'Tab2_Koumoku_S_TextBox16
        '
        Me.Tab2_Koumoku_S_TextBox16.Location = New System.Drawing.Point(95, 243)
        Me.Tab2_Koumoku_S_TextBox16.MaxLength = 50
        Me.Tab2_Koumoku_S_TextBox16.Name = "Tab2_Koumoku_S_TextBox16"
        Me.Tab2_Koumoku_S_TextBox16.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Koumoku_S_TextBox16.TabIndex = 23
        '
        'Tab2_Koumoku_S_TextBox15
        '
        Me.Tab2_Koumoku_S_TextBox15.Location = New System.Drawing.Point(95, 218)
        Me.Tab2_Koumoku_S_TextBox15.MaxLength = 50
        Me.Tab2_Koumoku_S_TextBox15.Name = "Tab2_Koumoku_S_TextBox15"
        Me.Tab2_Koumoku_S_TextBox15.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Koumoku_S_TextBox15.TabIndex = 22
        '
        'Tab2_Koumoku_S_TextBox14
        '
        Me.Tab2_Koumoku_S_TextBox14.Location = New System.Drawing.Point(95, 193)
        Me.Tab2_Koumoku_S_TextBox14.MaxLength = 50
        Me.Tab2_Koumoku_S_TextBox14.Name = "Tab2_Koumoku_S_TextBox14"
        Me.Tab2_Koumoku_S_TextBox14.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Koumoku_S_TextBox14.TabIndex = 21
        '
        'Tab2_Koumoku_S_TextBox13
        '
        Me.Tab2_Koumoku_S_TextBox13.Location = New System.Drawing.Point(95, 168)
        Me.Tab2_Koumoku_S_TextBox13.MaxLength = 50
        Me.Tab2_Koumoku_S_TextBox13.Name = "Tab2_Koumoku_S_TextBox13"
        Me.Tab2_Koumoku_S_TextBox13.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Koumoku_S_TextBox13.TabIndex = 20
        '
        'Tab2_Koumoku_S_TextBox12
        '
        Me.Tab2_Koumoku_S_TextBox12.Location = New System.Drawing.Point(95, 143)
        Me.Tab2_Koumoku_S_TextBox12.MaxLength = 50
        Me.Tab2_Koumoku_S_TextBox12.Name = "Tab2_Koumoku_S_TextBox12"
        Me.Tab2_Koumoku_S_TextBox12.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Koumoku_S_TextBox12.TabIndex = 19
        '
        'Tab2_Koumoku_S_TextBox11
        '
        Me.Tab2_Koumoku_S_TextBox11.Location = New System.Drawing.Point(95, 118)
        Me.Tab2_Koumoku_S_TextBox11.MaxLength = 50
        Me.Tab2_Koumoku_S_TextBox11.Name = "Tab2_Koumoku_S_TextBox11"
        Me.Tab2_Koumoku_S_TextBox11.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Koumoku_S_TextBox11.TabIndex = 18
        '
        'Tab2_Koumoku_S_TextBox10
        '
        Me.Tab2_Koumoku_S_TextBox10.Location = New System.Drawing.Point(95, 93)
        Me.Tab2_Koumoku_S_TextBox10.MaxLength = 50
        Me.Tab2_Koumoku_S_TextBox10.Name = "Tab2_Koumoku_S_TextBox10"
        Me.Tab2_Koumoku_S_TextBox10.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Koumoku_S_TextBox10.TabIndex = 17
        '
        'Tab2_Koumoku_S_TextBox9
        '
        Me.Tab2_Koumoku_S_TextBox9.Location = New System.Drawing.Point(95, 68)
        Me.Tab2_Koumoku_S_TextBox9.MaxLength = 50
        Me.Tab2_Koumoku_S_TextBox9.Name = "Tab2_Koumoku_S_TextBox9"
        Me.Tab2_Koumoku_S_TextBox9.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Koumoku_S_TextBox9.TabIndex = 16
        '
        'Tab2_Koumoku_S_TextBox8
        '
        Me.Tab2_Koumoku_S_TextBox8.Location = New System.Drawing.Point(95, 43)
        Me.Tab2_Koumoku_S_TextBox8.MaxLength = 50
        Me.Tab2_Koumoku_S_TextBox8.Name = "Tab2_Koumoku_S_TextBox8"
        Me.Tab2_Koumoku_S_TextBox8.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Koumoku_S_TextBox8.TabIndex = 15
        '
        'Tab2_Koumoku_S_TextBox7
        '
        Me.Tab2_Koumoku_S_TextBox7.Location = New System.Drawing.Point(95, 18)
        Me.Tab2_Koumoku_S_TextBox7.MaxLength = 50
        Me.Tab2_Koumoku_S_TextBox7.Name = "Tab2_Koumoku_S_TextBox7"
        Me.Tab2_Koumoku_S_TextBox7.Size = New System.Drawing.Size(159, 19)
        Me.Tab2_Koumoku_S_TextBox7.TabIndex = 14
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Tab2_Koumoku_L_TextBox6)
        Me.GroupBox6.Controls.Add(Me.Tab2_Koumoku_L_TextBox5)
        Me.GroupBox6.Controls.Add(Me.Tab2_Koumoku_L_TextBox4)
        Me.GroupBox6.Location = New System.Drawing.Point(7, 138)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(260, 101)
        Me.GroupBox6.TabIndex = 59
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "項目(大)"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(303, 524)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.appClose_Button)
        Me.Controls.Add(Me.textDelete_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "背表紙作成ツール"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents textDelete_Button As System.Windows.Forms.Button
    Friend WithEvents appClose_Button As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Grey_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Green_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Yellow_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Blue_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Red_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Kaisyamei_TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Daibunrui_ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Cabine_ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Motidasi_TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Kanrisya_TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Bukamei_TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Haikiyotei_TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents HozonNen_TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Bunsatu_TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Koumoku_S_TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Koumoku_S_TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Koumoku_S_TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Koumoku_S_TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Koumoku_S_TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Koumoku_S_TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Koumoku_S_TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Koumoku_S_TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Koumoku_S_TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Koumoku_S_TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Koumoku_L_TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Koumoku_L_TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Koumoku_L_TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Bunsyo_TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Tab2_Grey_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Tab2_Green_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Tab2_Yellow_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Tab2_Blue_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Tab2_Red_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Tab2_Kaisyamei_TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Tab2_Daibunrui_ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Tab2_Cabine_ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Tab2_Motidasi_TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Kanrisya_TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Bukamei_TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Haikiyotei_TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_HozonNen_TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Bunsatu_TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Tab2_Koumoku_S_TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Koumoku_S_TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Koumoku_S_TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Koumoku_S_TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Koumoku_S_TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Koumoku_S_TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Koumoku_S_TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Koumoku_S_TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Koumoku_S_TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Koumoku_S_TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Tab2_Koumoku_L_TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Koumoku_L_TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Koumoku_L_TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2_Bunsyo_TextBox3 As System.Windows.Forms.TextBox

End Class
