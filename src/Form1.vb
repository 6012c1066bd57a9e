' Collects two sets of the same record fields on a two-tab form and writes them into the first
' worksheet of an Excel template found in the working directory. Tab one's values go to columns E
' to H and tab two's to P to S, eleven columns further right. While the user types, TextChanged
' handlers keep the derived boxes in step: the category and keyword checks fill the retention
' period (HozonNen), and the retention period fills the disposal year (Haikiyotei) and the "秘"
' mark (Motidasi). Each tab has its own copy of this chain. On confirmation, the click handler
' checks the file and can kill an Excel that holds it. It then opens the template in a new Excel
' instance, runs one colour macro per tab chosen by radio button, writes both tabs and shows the
' workbook.
Imports Excel = Microsoft.Office.Interop.Excel

Public Class Form1

    ''' <summary>
    ''' The defaults below must follow InitializeComponent, since the radio buttons, combo box and
    ''' text boxes do not exist before it runs.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Grey_RadioButton.Checked = True
        ' With grey checked on each tab, the two macro-name lookups start out returning "Macro5"
        ' and "Macro10"; with no colour button checked they would both return "Macro0".
        Tab2_Grey_RadioButton.Checked = True
        '****************************************************
        'Cabine_ComboBox1にカーソル（フォーカス）を持っていく
        '****************************************************
        Me.ActiveControl = Cabine_ComboBox1
        '****************************************************
        '各テキストボックスのIMEモードを入力モード（ひらがな）にする
        '****************************************************
        textBoxImeMode(Me)
    End Sub

    '************************************************************
    '決定ボタン　クリックイベント
    '************************************************************
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        '*******************************************
        '決定ボタン押下後、確認メッセージを表示
        '*******************************************
        Dim dialog_result As DialogResult
        ' Nothing is touched unless the user answers Yes; No simply returns and leaves the form as
        ' it is.
        dialog_result = MessageBox.Show("入力内容をエクセルテンプレートファイルに反映させますか？", _
                                        "確認", _
                                        MessageBoxButtons.YesNo, _
                                        MessageBoxIcon.Question)
        '*******************************************
        'メッセージ返答にて「はい」を選択された場合
        '*******************************************
        If dialog_result = DialogResult.Yes Then

            '************************************************************
            'ローカル変数の宣言
            '************************************************************
            Dim strMacroName As String      'マクロ名称取得変数
            ' The bare name is kept apart from the path because ExcelExit compares it, without any
            ' folder, against window titles.
            Dim strfileName As String       '本来存在するファイル名称
            Dim stPath As String            'カレントファイル格納場所パス
            Dim stfPath As String           'ファイルパス
            ' These three COM references are released in the Finally block; xlsheet and objBook
            ' stay Nothing when opening fails, which is why that block tests them before
            ' releasing.
            Dim objApp As Excel.Application      'openしたアプリケーション
            Dim objBook As Excel.Workbook        'openした全てのワークブックへのコマンド
            Dim xlsheet As Excel.Worksheet       'ワークシートへのコマンド
            Dim tabMacName As String        'マクロ名(2枚目)


            '************************************************************
            '本来存在するファイル名及び、ファイルパスの格納
            '************************************************************
            strfileName = "エクセルテンプレートファイル.xls"

            ' The template is looked up in the process's current working directory, which can
            ' differ from the executable's folder, so whether it is found depends on how the
            ' program was started.
            stPath = Environment.CurrentDirectory
            stfPath = stPath & "\" & strfileName

            '***********************************************************
            'エクセルテンプレートファイル存在チェック
            '***********************************************************
            If Not IO.File.Exists(stfPath) Then
                ' A missing template ends the click here, before any Excel instance is created.
                MessageBox.Show(stfPath & vbCrLf & "は存在していません。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Exit Sub

            Else

                '********************************************************
                'エクセルテンプレートファイル使用中チェック
                '********************************************************
                Try
                    ' Opening for read only tests whether the file can be opened now; nothing is
                    ' read. If another process holds the file in a way that conflicts with this
                    ' open, the constructor throws an IOException and the catch below runs.
                    Using fs As IO.FileStream = New IO.FileStream( _
                    stfPath, _
                    IO.FileMode.Open, _
                    IO.FileAccess.Read)
                        ' The handle is freed here, before Excel opens the same file further down.
                        fs.Close()
                    End Using
                Catch ioe As System.IO.IOException
                    ' The dialog offers only OK and Cancel, so exactly one of the two branches
                    ' below runs.
                    dialog_result = MessageBox.Show("エクセルテンプレートファイルは実行中です。" & vbCrLf & _
                                                    "実行中のエクセルを強制終了しますが、編集内容は保存されません。" & vbCrLf & _
                                                    "強制終了し、入力内容を反映させますか？", "警告", _
                                                    MessageBoxButtons.OKCancel, _
                                                    MessageBoxIcon.Warning)

                    If dialog_result = DialogResult.OK Then
                        ' After the kill, control falls through to open the template in a fresh
                        ' instance; if no window title matched, nothing is killed and the open
                        ' below still runs.
                        ExcelExit(strfileName)
                    ElseIf dialog_result = DialogResult.Cancel Then
                        ' Cancel leaves the running Excel and its edits untouched and writes
                        ' nothing to the template.
                        Exit Sub
                    End If
                End Try

                '************************************************************
                '指定したファイルをオブジェクトとして開く
                '************************************************************
                objApp = CreateObject("Excel.Application")
                Try
                    ' Each confirmed click starts a separate Excel instance and opens the template
                    ' in it. A template that fails to open goes to the catch below like any other
                    ' failure.
                    objBook = objApp.Workbooks.Open(stfPath)
                    ' Worksheets is 1-based, so index 1 is the first sheet; both tabs write to
                    ' this one sheet, each in its own columns.
                    xlsheet = CType(objBook.Worksheets(1), Excel.Worksheet)
                    '************************************************************
                    'ログファイルに記録するマクロ名の取得及び書式設定
                    '************************************************************
                    strMacroName = GetMacroName()
                    tabMacName = Tab2_GetMacroName()
                    '****************************************************
                    'エクセルテンプレートファイルの表示及びデータの書き込み
                    'ラジオボタンの入力によるデータの書き込み
                    '****************************************************
                    ' The colour macros run before the cells are filled, so any value a macro puts
                    ' in those cells is replaced by the form text. Each named macro must exist in
                    ' the template, or Run throws and the catch below shuts Excel.
                    objApp.Run(strMacroName)
                    objApp.Run(tabMacName)
                    ' The two writers fill disjoint cells of the same sheet, so neither overwrites
                    ' the other.
                    Tab_1_writer(xlsheet)
                    Tab_2_writer(xlsheet)
                    ' The instance is made visible only after every write has succeeded. The
                    ' workbook is left open and unsaved for the user, and on success this code
                    ' never quits Excel.
                    objApp.Visible = True
                Catch ex As Exception

                    ' The message and stack trace are shown before Quit, while the hidden instance
                    ' is still running.
                    MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace)
                    ' On any failure the hidden instance is quit.
                    objApp.Quit()
                Finally
                    ' Either way the sheet, book and application references are released, child
                    ' before parent, so that a shown Excel ends when the user closes it. A sheet or
                    ' book that was never opened, or an object that is not a COM object, has
                    ' nothing to release.
                    If xlsheet IsNot Nothing AndAlso System.Runtime.InteropServices.Marshal.IsComObject(xlsheet) Then
                        System.Runtime.InteropServices.Marshal.ReleaseComObject(xlsheet)
                    End If
                    If objBook IsNot Nothing AndAlso System.Runtime.InteropServices.Marshal.IsComObject(objBook) Then
                        System.Runtime.InteropServices.Marshal.ReleaseComObject(objBook)
                    End If

                    ' objApp was assigned before the Try, so it is not Nothing here; only the COM
                    ' check is needed.
                    If System.Runtime.InteropServices.Marshal.IsComObject(objApp) Then
                        System.Runtime.InteropServices.Marshal.ReleaseComObject(objApp)
                    End If
                    ' Dropping the variable after the release leaves no managed reference to the
                    ' application object.
                    objApp = Nothing

                End Try

            End If
        End If

    End Sub
    '****************************************
    'テキストをクリアボタン押下
    '****************************************
    Private Sub textDelete_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textDelete_Button.Click
        ' Clears every TextBox and ComboBox on the form, including those on the tab pages. Each
        ' cleared box raises its own TextChanged handler, so HozonNen, Haikiyotei and Motidasi may
        ' be recomputed while clearing runs. The order of the Controls collections decides which
        ' of these updates happen before the target box itself is cleared.
        textBoxClear(Me)

    End Sub
    '****************************************
    'アプリケーション終了ボタン押下
    '****************************************
    Private Sub appClose_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles appClose_Button.Click
        ' Application.Exit closes the forms only; an Excel instance shown by an earlier OK click
        ' is a separate process and stays open.
        System.Windows.Forms.Application.Exit()

    End Sub
    '*********************************************************************
    '1枚目の各項目データをExcelファイルに書き込む
    '*********************************************************************
    Private Sub Tab_1_writer(ByVal xlsheet As Excel.Worksheet)

        'キャビネNo.を記録
        xlsheet.Cells(2, 8) = Cabine_ComboBox1.Text

        '大分類を記録
        xlsheet.Cells(3, 8) = Daibunrui_ComboBox2.Text

        '文書種類を記録
        xlsheet.Cells(4, 8) = Bunsyo_TextBox3.Text

        '項目(大)を記録
        '１項目
        xlsheet.Cells(8, 5) = Koumoku_L_TextBox4.Text
        '２項目
        xlsheet.Cells(9, 5) = Koumoku_L_TextBox5.Text
        '３項目
        xlsheet.Cells(10, 5) = Koumoku_L_TextBox6.Text

        '項目(小)を記録
        '１項目
        xlsheet.Cells(11, 7) = Koumoku_S_TextBox7.Text
        '２項目
        xlsheet.Cells(12, 7) = Koumoku_S_TextBox8.Text
        '３項目
        xlsheet.Cells(13, 7) = Koumoku_S_TextBox9.Text
        '４項目
        xlsheet.Cells(14, 7) = Koumoku_S_TextBox10.Text
        '５項目
        xlsheet.Cells(15, 7) = Koumoku_S_TextBox11.Text
        '６項目
        xlsheet.Cells(16, 7) = Koumoku_S_TextBox12.Text
        '７項目
        xlsheet.Cells(17, 7) = Koumoku_S_TextBox13.Text
        '８項目
        xlsheet.Cells(18, 7) = Koumoku_S_TextBox14.Text
        '９項目
        xlsheet.Cells(19, 7) = Koumoku_S_TextBox15.Text
        '１０項目
        xlsheet.Cells(20, 7) = Koumoku_S_TextBox16.Text

        '分冊・保存年限・廃棄予定年月・部課名・管理責任者・非持ち出し/(秘)を記録
        '分冊
        xlsheet.Cells(22, 8) = Bunsatu_TextBox17.Text

        '保存年限
        If HozonNen_TextBox18.Text.Length = 0 Then
            ' Cells(23, 8) is H23. An empty box writes an empty value there, replacing any
            ' template content, so the "年" suffix is never written alone.
            xlsheet.Cells(23, 8) = HozonNen_TextBox18.Text
        Else
            ' The suffix is added to whatever text the box holds: "10" becomes "10年", and the
            ' keyword value "永" becomes "永年".
            xlsheet.Cells(23, 8) = HozonNen_TextBox18.Text & "年"
        End If

        '廃棄予定年月
        If Haikiyotei_TextBox19.Text.Length = 0 Then
            ' H24 gets the disposal year; it is blank whenever HozonNen was blank, "永" or not
            ' plain half-width digits.
            xlsheet.Cells(24, 8) = Haikiyotei_TextBox19.Text
        Else
            ' Digits filled in by the HozonNen handler get the same "年" suffix as the retention
            ' period.
            xlsheet.Cells(24, 8) = Haikiyotei_TextBox19.Text & "年"
        End If

        '部課名
        xlsheet.Cells(25, 8) = Bukamei_TextBox20.Text

        '管理責任者
        xlsheet.Cells(26, 8) = Kanrisya_TextBox21.Text

        '非持ち出し/(秘)
        xlsheet.Cells(27, 8) = Motidasi_TextBox22.Text

        '会社名
        xlsheet.Cells(29, 6) = Kaisyamei_TextBox23.Text

    End Sub
    '*********************************************************************
    '2枚目の各項目データをExcelファイルに書き込む
    '*********************************************************************
    Private Sub Tab_2_writer(ByVal xlsheet As Excel.Worksheet)

        'キャビネNo.を記録
        xlsheet.Cells(2, 19) = Tab2_Cabine_ComboBox1.Text

        '大分類を記録
        xlsheet.Cells(3, 19) = Tab2_Daibunrui_ComboBox2.Text

        '文書種類を記録
        xlsheet.Cells(4, 19) = Tab2_Bunsyo_TextBox3.Text

        '項目(大)を記録
        '１項目
        xlsheet.Cells(8, 16) = Tab2_Koumoku_L_TextBox4.Text
        '２項目
        xlsheet.Cells(9, 16) = Tab2_Koumoku_L_TextBox5.Text
        '３項目
        xlsheet.Cells(10, 16) = Tab2_Koumoku_L_TextBox6.Text


        '項目(小)を記録
        '１項目
        xlsheet.Cells(11, 18) = Tab2_Koumoku_S_TextBox7.Text
        '２項目
        xlsheet.Cells(12, 18) = Tab2_Koumoku_S_TextBox8.Text
        '３項目
        xlsheet.Cells(13, 18) = Tab2_Koumoku_S_TextBox9.Text
        '４項目
        xlsheet.Cells(14, 18) = Tab2_Koumoku_S_TextBox10.Text
        '５項目
        xlsheet.Cells(15, 18) = Tab2_Koumoku_S_TextBox11.Text
        '６項目
        xlsheet.Cells(16, 18) = Tab2_Koumoku_S_TextBox12.Text
        '７項目
        xlsheet.Cells(17, 18) = Tab2_Koumoku_S_TextBox13.Text
        '８項目
        xlsheet.Cells(18, 18) = Tab2_Koumoku_S_TextBox14.Text
        '９項目
        xlsheet.Cells(19, 18) = Tab2_Koumoku_S_TextBox15.Text
        '１０項目
        xlsheet.Cells(20, 18) = Tab2_Koumoku_S_TextBox16.Text

        '分冊・保存年限・廃棄予定年月・部課名・管理責任者・非持ち出し/(秘)を記録
        '分冊
        xlsheet.Cells(22, 19) = Tab2_Bunsatu_TextBox17.Text

        '保存年限
        If Tab2_HozonNen_TextBox18.Text.Length = 0 Then
            ' Same empty-box rule as tab one, but written to S23 and S24, eleven columns to the
            ' right of tab one's H.
            xlsheet.Cells(23, 19) = Tab2_HozonNen_TextBox18.Text
        Else
            xlsheet.Cells(23, 19) = Tab2_HozonNen_TextBox18.Text & "年"
        End If

        '廃棄予定年月
        If Tab2_Haikiyotei_TextBox19.Text.Length = 0 Then
            ' S24 mirrors H24 for the second tab and is blank under the same conditions.
            xlsheet.Cells(24, 19) = Tab2_Haikiyotei_TextBox19.Text
        Else
            xlsheet.Cells(24, 19) = Tab2_Haikiyotei_TextBox19.Text & "年"
        End If

        '部課名
        xlsheet.Cells(25, 19) = Tab2_Bukamei_TextBox20.Text

        '管理責任者
        xlsheet.Cells(26, 19) = Tab2_Kanrisya_TextBox21.Text

        '非持ち出し/(秘)
        xlsheet.Cells(27, 19) = Tab2_Motidasi_TextBox22.Text

        '会社名
        xlsheet.Cells(29, 17) = Tab2_Kaisyamei_TextBox23.Text

    End Sub


    '*********************************************************************
    'マクロ実行　ログファイル記録マクロ名指定
    '*********************************************************************
    Private Function GetMacroName() As String

        ' Assigning to the function name sets its return value; the colour number is appended at
        ' the end.
        GetMacroName = "Macro"      '戻り値初期化
        ' Stays 0 when none of the five buttons is checked, which gives "Macro0".
        Dim colorNumber As Integer  'マクロ番号

        'RadioButtonごとに背表紙作成色を指定
        If Red_RadioButton.Checked = True Then
            ' The first checked button in this order wins. Tab one uses 1 to 5 and tab two 6 to
            ' 10, so the two names always differ when each tab has a checked button.
            colorNumber = 1
        ElseIf Blue_RadioButton.Checked = True Then
            colorNumber = 2
        ElseIf Yellow_RadioButton.Checked = True Then
            colorNumber = 3
        ElseIf Green_RadioButton.Checked = True Then
            colorNumber = 4
        ElseIf Grey_RadioButton.Checked = True Then
            colorNumber = 5
        End If
        ' For example, Blue gives colorNumber 2 and the name "Macro2"; objApp.Run only succeeds if
        ' the opened template has a macro of that name.
        GetMacroName = GetMacroName & colorNumber.ToString()

    End Function

    '*********************************************************************
    'マクロ実行　ログファイル記録マクロ名指定
    '*********************************************************************
    Private Function Tab2_GetMacroName() As String

        ' Same scheme shifted by five: Tab2_Red gives "Macro6" and Tab2_Grey gives "Macro10".
        Tab2_GetMacroName = "Macro"      '戻り値初期化
        Dim colorNumber As Integer       'マクロ番号

        'RadioButtonごとに背表紙作成色を指定
        If Tab2_Red_RadioButton.Checked = True Then
            colorNumber = 6
        ElseIf Tab2_Blue_RadioButton.Checked = True Then
            colorNumber = 7
        ElseIf Tab2_Yellow_RadioButton.Checked = True Then
            colorNumber = 8
        ElseIf Tab2_Green_RadioButton.Checked = True Then
            colorNumber = 9
        ElseIf Tab2_Grey_RadioButton.Checked = True Then
            colorNumber = 10
        End If
        Tab2_GetMacroName = Tab2_GetMacroName & colorNumber.ToString()

    End Function
    '*********************************************************************
    '実行中のエクセルテンプレートファイルを強制終了
    '*********************************************************************
    Private Sub ExcelExit(ByVal xlfilename As String)
        ' The match is on the whole title, this prefix plus the bare file name; a title with
        ' anything else around the name does not match and that process is left running.
        Dim wt As String = "Microsoft Excel - "
        Dim p As Process
        ' Every running process is examined; a process without a main window has an empty title
        ' and never matches.
        For Each p In System.Diagnostics.Process.GetProcesses()

            If p.MainWindowTitle = wt & xlfilename Then
                ' Kill ends the whole Excel process at once, so every workbook it had open, not
                ' only the template, is lost unsaved. The loop then goes on and kills any further
                ' matching process.
                p.Kill()
            End If
        Next p
    End Sub
    '********************************************************
    'テキストボックス等のクリア
    '********************************************************
    Private Sub textBoxClear(ByVal hParent As Control)
        Dim hControl As Control
        For Each hControl In hParent.Controls
            ' *****************************
            ' 子コントロールがあるなら実行
            ' *****************************
            If hControl.HasChildren = True Then
                ' Recursion reaches boxes nested in panels, group boxes or tab pages at any depth
                ' before the container's own type is checked.
                textBoxClear(hControl)
            End If
            If TypeOf hControl Is ComboBox Then
                ' Setting the combo text to empty raises TextChanged, so for the category combo
                ' Daibunrui_Changed runs with an empty category.
                hControl.Text = String.Empty
            End If
            '**************************
            'コントロールが"TextBox"なら
            '**************************
            If TypeOf hControl Is TextBox Then

                hControl.Text = String.Empty

            End If
        Next
    End Sub
    '********************************************************
    'テキストボックスのIMEモードを変更
    '********************************************************
    Private Sub textBoxImeMode(ByVal hParent As Control)
        Dim hControl As Control
        For Each hControl In hParent.Controls
            ' *****************************
            ' 子コントロールがあるなら実行
            ' *****************************
            If hControl.HasChildren = True Then
                ' Descends into containers so the boxes on both tab pages get the input mode, not
                ' only those placed directly on the form.
                textBoxImeMode(hControl)
            End If
            '**************************
            'コントロールが"TextBox"なら
            '**************************
            If TypeOf hControl Is TextBox Or TypeOf hControl Is ComboBox Then
                'ＩＭＥモードをひらを有効にする
                hControl.ImeMode = ImeMode.Hiragana
            End If
        Next
    End Sub
    '*********************************************************
    '大分類：コンボボックスにテキスト変更があった場合に実行
    '*********************************************************
    Private Sub Daibunrui_ComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Daibunrui_ComboBox2.TextChanged
        ' Any exception from the recalculation is shown in a message box instead of escaping the
        ' event, so the form keeps running.
        Try
            '保存年限自動設定
            Call Daibunrui_Changed()
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub
    '*********************************************************
    '2枚目－大分類：コンボボックスにテキスト変更があった場合に実行
    '*********************************************************
    Private Sub Tab2_Daibunrui_ComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab2_Daibunrui_ComboBox2.TextChanged
        Try
            ' Same guard for the second tab's category combo.
            Call Tab2_Daibunrui_Changed()
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    '*****************************************************************************
    '大分類変更後の保存年限入力
    '*****************************************************************************
    Private Sub Daibunrui_Changed()

        Dim strDaibunrui As String      '大分類項目格納変数
        Dim strBunsyo As String         '文書種類項目格納変数
        ' Combined length of the document-type box and the three large-item boxes. Any text in
        ' them blocks every branch below and leaves HozonNen as it is, so the keyword check alone
        ' can change it.
        Dim lngSum As Integer           '項目（大）合計文字数格納
        Dim number As Integer           '年数格納
        Dim word_L1 As String           '項目（大）１項目格納
        Dim word_L2 As String           '項目（大）２項目格納
        Dim word_L3 As String           '項目（大）３項目格納
        '大分類コンボボックスの入力データを格納
        strDaibunrui = Daibunrui_ComboBox2.Text

        '文書種類、項目(大)１項目～３項目の各項目を格納
        strBunsyo = Bunsyo_TextBox3.Text
        word_L1 = Koumoku_L_TextBox4.Text
        word_L2 = Koumoku_L_TextBox5.Text
        word_L3 = Koumoku_L_TextBox6.Text

        '文書種類・項目(大)の合計文字数を計算
        lngSum = strBunsyo.Length + word_L1.Length + word_L2.Length + word_L3.Length

        '************************************************************
        '大分類コンボボックス部分から出力される年数設定
        '************************************************************
        'すべてが空の場合
        If strDaibunrui.Length = 0 And lngSum = 0 Then
            ' The period is blanked only when the category and all four boxes are empty;
            ' HozonNen's handler then also clears Haikiyotei and Motidasi.
            HozonNen_TextBox18.Text = String.Empty

            '「設計」、「総務管理」又は「原価管理」が選ばれた場合
        ElseIf (strDaibunrui = "設計" Or strDaibunrui = "総務管理" Or strDaibunrui = "原価管理") And lngSum = 0 Then

            ' For example, category "設計" with the four boxes empty gives "10", and HozonNen's
            ' handler then sets Haikiyotei to the current year plus 10.
            number = 10
            HozonNen_TextBox18.Text = number.ToString()

            '「経理管理」が選ばれた場合
        ElseIf strDaibunrui = "経理管理" And lngSum = 0 Then
            ' Five years for this category. Any other non-empty category with empty boxes falls
            ' through every branch and leaves HozonNen unchanged.
            number = 5
            HozonNen_TextBox18.Text = number.ToString()
        End If

    End Sub
    '****************************************************************************
    '2枚目
    '大分類変更後の保存年限入力
    '*****************************************************************************
    Private Sub Tab2_Daibunrui_Changed()

        ' Same rules as Daibunrui_Changed, read from and written to the second tab's boxes.
        Dim strDaibunrui As String      '大分類項目格納変数
        Dim strBunsyo As String         '文書種類項目格納変数
        Dim lngSum As Integer           '項目（大）合計文字数格納
        Dim number As Integer           '年数格納
        Dim word_L1 As String           '項目（大）１項目格納
        Dim word_L2 As String           '項目（大）２項目格納
        Dim word_L3 As String           '項目（大）３項目格納
        '大分類コンボボックスの入力データを格納
        strDaibunrui = Tab2_Daibunrui_ComboBox2.Text

        '文書種類、項目(大)１項目～３項目の各項目を格納
        strBunsyo = Tab2_Bunsyo_TextBox3.Text
        word_L1 = Tab2_Koumoku_L_TextBox4.Text
        word_L2 = Tab2_Koumoku_L_TextBox5.Text
        word_L3 = Tab2_Koumoku_L_TextBox6.Text

        '文書種類・項目(大)の合計文字数を計算
        lngSum = strBunsyo.Length + word_L1.Length + word_L2.Length + word_L3.Length

        '************************************************************
        '大分類コンボボックス部分から出力される年数設定
        '************************************************************
        'すべてが空の場合
        If strDaibunrui.Length = 0 And lngSum = 0 Then
            Tab2_HozonNen_TextBox18.Text = String.Empty

            '「設計」、「総務管理」「原価管理」が選ばれた場合
        ElseIf (strDaibunrui = "設計" Or strDaibunrui = "総務管理" Or strDaibunrui = "原価管理") And lngSum = 0 Then

            ' As on tab one, the ten-year value feeds Tab2_HozonNen's handler, which derives the
            ' second tab's disposal year.
            number = 10
            Tab2_HozonNen_TextBox18.Text = number.ToString()

            '「経理管理」が選ばれた場合
        ElseIf strDaibunrui = "経理管理" And lngSum = 0 Then
            number = 5
            Tab2_HozonNen_TextBox18.Text = number.ToString()

        End If

    End Sub
    '*********************************************************************
    '保存年限テキストボックスにテキスト変更があった場合に実行
    '*********************************************************************
    Private Sub HozonNen_TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HozonNen_TextBox18.TextChanged
        '保存年限の年数を現在の西暦に加算する処理
        '現在時刻の取得
        Dim word_N = HozonNen_TextBox18.Text       '保存年限１項目格納
        ' The calendar year of the current date, whatever the culture's date format.
        Dim currentYear As Integer = Date.Now.Year     '西暦の取得
        ' TryParse is used only as a test, so digit strings too long for an Integer fail the
        ' branch below.
        Dim number As Integer

        '保存年限が"永"と入力された時
        If word_N = "永" Then
            ' "永" means there is no disposal year, so Haikiyotei is blanked, and the item is
            ' always marked "秘".
            Haikiyotei_TextBox19.Text = String.Empty
            Motidasi_TextBox22.Text = "秘"

        ElseIf word_N.Length = 0 Then
            ' An empty period also clears the "秘" mark, including one set earlier by a keyword.
            Motidasi_TextBox22.Text = String.Empty
            Haikiyotei_TextBox19.Text = String.Empty

            '半角数字の存在チェック
        ElseIf IntegerChecker(word_N) AndAlso Integer.TryParse(word_N, number) Then
            ' "+" between a String and an Integer converts the string to a number and adds it, so
            ' "05" gives the current year plus 5, written back as digits without the leading zero.
            ' The two checks above make sure the conversion succeeds. Motidasi is left unchanged
            ' in this branch.
            Haikiyotei_TextBox19.Text = (word_N + currentYear).ToString()

            '半角数字以外の場合
        Else
            ' Anything else, such as full-width digits, mixed text or more digits than an Integer
            ' holds, blanks the disposal year.
            Haikiyotei_TextBox19.Text = String.Empty
        End If
    End Sub
    '*********************************************************************
    '2枚目
    '保存年限テキストボックスにテキスト変更があった場合に実行
    '*********************************************************************
    Private Sub Tab2_HozonNen_TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab2_HozonNen_TextBox18.TextChanged
        '保存年限の年数を現在の西暦に加算する処理
        '現在時刻の取得
        Dim word_N = Tab2_HozonNen_TextBox18.Text       '保存年限１項目格納
        ' Same rules as the first tab's handler, applied to the Tab2_ boxes.
        Dim currentYear As Integer = Date.Now.Year     '西暦の取得
        Dim number As Integer

        '保存年限が"永"と入力された時
        If word_N = "永" Then
            Tab2_Haikiyotei_TextBox19.Text = String.Empty
            Tab2_Motidasi_TextBox22.Text = "秘"

        ElseIf word_N.Length = 0 Then
            Tab2_Motidasi_TextBox22.Text = String.Empty
            Tab2_Haikiyotei_TextBox19.Text = String.Empty

            '半角数字の存在チェック
        ElseIf IntegerChecker(word_N) AndAlso Integer.TryParse(word_N, number) Then
            ' For example, Tab2_HozonNen "10" gives the current year plus 10 in Tab2_Haikiyotei.
            Tab2_Haikiyotei_TextBox19.Text = (word_N + currentYear).ToString()

            '半角数字以外の場合
        Else
            Tab2_Haikiyotei_TextBox19.Text = String.Empty
        End If
    End Sub

    '*********************************************************************
    '半角数字判定
    '*********************************************************************
    Private Function IntegerChecker(ByVal str As String) As Boolean

        ' Stays False for an empty string, since the loop body never runs, so "" is never treated
        ' as a number.
        Dim checker As Boolean = False            '半角数字判定文字格納変数

        Dim Count As Integer
        ' Under the default encoding, a half-width digit takes one byte and a full-width character
        ' takes more. Equal counts therefore mean every character is single-byte: "10" is 2 bytes
        ' for 2 characters, while full-width "１０" takes more bytes than its 2 characters.
        Dim byteCount As Integer = System.Text.Encoding.Default.GetByteCount(str)

        If byteCount = str.Length() Then

            For Count = 0 To str.Length() - 1

                ' Any character outside "0" to "9", such as "-" or ".", rejects the whole string
                ' at once.
                If str(Count) < "0" Then
                    Return False
                ElseIf str(Count) > "9" Then
                    Return False
                End If
                checker = True

            Next Count

        End If
        ' True only if the string was non-empty, all single-byte and all digits.
        Return checker
    End Function
    '*********************************************************************
    '文書種類にテキスト変更があった場合に実行
    '*********************************************************************
    Private Sub Bunsyo_TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bunsyo_TextBox3.TextChanged

        Dim file_str As String = Bunsyo_TextBox3.Text       '入力テキスト格納変数
        ' Emptying the box lets Daibunrui_Changed reapply the category default, which takes effect
        ' only once all four boxes are empty; otherwise only this box's own text is searched for
        ' keywords.
        If file_str.Length = 0 Then
            Call Daibunrui_Changed()
        Else
            ' The keyword check only sets marks and never removes them. Editing a keyword out
            ' while other text remains keeps "永" and "秘".
            Call TextTypeChecker(file_str)
        End If
    End Sub
    '*********************************************************************
    '2枚目
    '文書種類にテキスト変更があった場合に実行
    '*********************************************************************
    Private Sub Tab2_Bunsyo_TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab2_Bunsyo_TextBox3.TextChanged

        Dim file_str As String = Tab2_Bunsyo_TextBox3.Text       '入力テキスト格納変数
        If file_str.Length = 0 Then
            ' Same fallback and keyword check as tab one's document-type box, using the second
            ' tab's routines.
            Call Tab2_Daibunrui_Changed()
        Else
            Call Tab2_TextTypeChecker(file_str)
        End If
    End Sub
    '*********************************************************************
    '項目(大)第１項目にテキスト変更があった場合に実行
    '*********************************************************************
    Private Sub Koumoku_L_TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Koumoku_L_TextBox4.TextChanged

        '項目データのキーワードチェック
        Dim file_str As String = Koumoku_L_TextBox4.Text       '入力テキスト格納変数
        ' The three large-item boxes share the document-type box's handling: empty text reapplies
        ' the category default, and any other text is searched for keywords.
        If file_str.Length = 0 Then
            Call Daibunrui_Changed()
        Else
            Call TextTypeChecker(file_str)
        End If
    End Sub
    '*********************************************************************
    '2枚目
    '項目(大)第１項目にテキスト変更があった場合に実行
    '*********************************************************************
    Private Sub Tab2_Koumoku_L_TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab2_Koumoku_L_TextBox4.TextChanged

        '項目データのキーワードチェック
        Dim file_str As String = Tab2_Koumoku_L_TextBox4.Text       '入力テキスト格納変数
        If file_str.Length = 0 Then
            ' Second-tab counterpart of the handler above.
            Call Tab2_Daibunrui_Changed()
        Else
            Call Tab2_TextTypeChecker(file_str)
        End If
    End Sub
    '*********************************************************************
    '項目(大)第２項目にテキスト変更があった場合に実行
    '*********************************************************************
    Private Sub Koumoku_L_TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Koumoku_L_TextBox5.TextChanged

        '項目データのキーワードチェック
        Dim file_str As String = Koumoku_L_TextBox5.Text       '入力テキスト格納変数
        If file_str.Length = 0 Then
            ' Same handling for the second large-item box.
            Call Daibunrui_Changed()
        Else
            Call TextTypeChecker(file_str)
        End If
    End Sub
    '*********************************************************************
    '2枚目
    '項目(大)第２項目にテキスト変更があった場合に実行
    '*********************************************************************
    Private Sub Tab2_Koumoku_L_TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab2_Koumoku_L_TextBox5.TextChanged

        '項目データのキーワードチェック
        Dim file_str As String = Tab2_Koumoku_L_TextBox5.Text       '入力テキスト格納変数
        If file_str.Length = 0 Then
            ' Second-tab counterpart for the second large-item box.
            Call Tab2_Daibunrui_Changed()
        Else
            Call Tab2_TextTypeChecker(file_str)
        End If
    End Sub
    '*********************************************************************
    '項目(大)第３項目にテキスト変更があった場合に実行
    '*********************************************************************
    Private Sub Koumoku_L_TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Koumoku_L_TextBox6.TextChanged
        '項目データのキーワードチェック
        Dim file_str As String = Koumoku_L_TextBox6.Text       '入力テキスト格納変数
        If file_str.Length = 0 Then
            ' Same handling for the third large-item box.
            Call Daibunrui_Changed()
        Else
            Call TextTypeChecker(file_str)
        End If
    End Sub
    '*********************************************************************
    '2枚目
    '項目(大)第３項目にテキスト変更があった場合に実行
    '*********************************************************************
    Private Sub Tab2_Koumoku_L_TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab2_Koumoku_L_TextBox6.TextChanged
        '項目データのキーワードチェック
        Dim file_str As String = Tab2_Koumoku_L_TextBox6.Text       '入力テキスト格納変数
        If file_str.Length = 0 Then
            ' Second-tab counterpart for the third large-item box.
            Call Tab2_Daibunrui_Changed()
        Else
            Call Tab2_TextTypeChecker(file_str)
        End If
    End Sub

    '*********************************************************************
    'キーワードの定義
    '項目(大)の各パラメータにキーワードが存在する場合の処理
    '*********************************************************************
    Private Sub TextTypeChecker(ByVal file_str As String)
        ' Every keyword is tried in turn. The first two set both the retention period and the
        ' mark; the other six set only the mark.
        Dim KeyWord_Array() As String = {"情報", "機密", "セキュリティ", "受注", "発注", "原価", "経費", "請求"}        'キーワード配列定義
        Dim InStr_Point As Integer     '検索場所
        Dim Count As Integer

        For Count = 0 To KeyWord_Array.Length - 1

            ' InStr returns the 1-based position of the keyword in the text, or 0 when it is
            ' absent; for example, "社内機密資料" contains "機密" at 3.
            InStr_Point = InStr(file_str, KeyWord_Array(Count))

            ' A text containing "情報" or "機密" sets HozonNen to "永", and HozonNen's handler then
            ' blanks Haikiyotei. Later keywords can only set "秘" again, so the result does not
            ' depend on keyword order.
            If InStr_Point <> 0 And (KeyWord_Array(Count) = "情報" Or KeyWord_Array(Count) = "機密") Then
                '一致する場合
                HozonNen_TextBox18.Text = "永"
                Motidasi_TextBox22.Text = "秘"
            ElseIf InStr_Point <> 0 Then
                ' For example, "受注一覧" marks the item "秘" and leaves the retention period as it
                ' was.
                Motidasi_TextBox22.Text = "秘"
            End If
        Next Count

    End Sub
    '*********************************************************************
    '2枚目
    'キーワードの定義
    '項目(大)の各パラメータにキーワードが存在する場合の処理
    '*********************************************************************
    Private Sub Tab2_TextTypeChecker(ByVal file_str As String)
        ' Same keyword list and rules as TextTypeChecker, writing to the second tab's boxes; the
        ' two tabs stay consistent only if both lists are edited together.
        Dim KeyWord_Array() As String = {"情報", "機密", "セキュリティ", "受注", "発注", "原価", "経費", "請求"}        'キーワード配列定義
        Dim InStr_Point As Integer     '検索場所
        Dim Count As Integer

        For Count = 0 To KeyWord_Array.Length - 1

            InStr_Point = InStr(file_str, KeyWord_Array(Count))

            ' As on tab one, "情報" or "機密" gives "永" in Tab2_HozonNen, whose handler then blanks
            ' Tab2_Haikiyotei.
            If InStr_Point <> 0 And (KeyWord_Array(Count) = "情報" Or KeyWord_Array(Count) = "機密") Then
                '一致する場合
                Tab2_HozonNen_TextBox18.Text = "永"
                Tab2_Motidasi_TextBox22.Text = "秘"
            ElseIf InStr_Point <> 0 Then
                Tab2_Motidasi_TextBox22.Text = "秘"
            End If
        Next Count

    End Sub
End Class
