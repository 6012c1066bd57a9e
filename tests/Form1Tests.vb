Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports Xunit

' The forms share one message queue per thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests Form1 in-process with xUnit: each test builds a form, sets text boxes, combo boxes or
''' radio buttons, and asserts on the boxes the form fills in from them. Button tests go through
''' Click, which shows the form, answers its message boxes from a timer and captures what the Excel
''' Application class prints to standard output. Box and EveryControl search the whole control tree,
''' so one test body can cover the first tab and the controls prefixed "Tab2_". Expected disposal
''' years are built from year.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Base for each expected disposal year; for example, category 設計 with 10 years expects year +
    ''' 10.
    ''' </summary>
    Private ReadOnly year As Integer = Date.Now.Year

    Private Shared Function Box(ByVal form As Form, ByVal name As String) As Control
        ' Find with True also searches nested containers such as tab pages; indexing (0) throws
        ' when no control has the name, so a misspelt name fails here rather than at an assert.
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Shows the form, clicks the button and answers every message box it opens; returns what the
    ' Excel stand-in printed, and the boxes' messages in texts.
    Private Shared Function Click(ByVal form As Form1, ByVal button As Button, ByVal answer As DialogResult,
                                  Optional ByVal texts As List(Of String) = Nothing) As String
        Dim output As New StringWriter()
        Dim standard As TextWriter = Console.Out
        ' The timer ticks on the UI thread, and a modal message box runs its own message loop, so
        ' ticks keep firing while PerformClick is blocked and can answer that box.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' ToList copies OpenForms because answering a box closes it and changes the
                    ' collection during the loop.
                    For Each shown As Form In Application.OpenForms.Cast(Of Form).ToList()
                        ' Skips the form under test and boxes already answered, so a box is
                        ' answered once even if another tick fires before it closes.
                        If shown IsNot form AndAlso shown.DialogResult = DialogResult.None Then
                            ' Reads the box's private msgbox_text field by reflection, and only
                            ' when the caller passed texts.
                            texts?.Add(CStr(shown.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(shown)))
                            ' Setting DialogResult on a modal form closes it and hands answer back
                            ' to the code that showed it.
                            shown.DialogResult = answer
                        End If
                    Next
                End Sub
            form.Show()
            timer.Start()
            ' Redirected after Show and Start, so only output produced by the click is captured.
            Console.SetOut(output)
            Try
                button.PerformClick()
            Finally
                ' Restored in Finally so a throwing click cannot leave later tests writing into
                ' this writer.
                Console.SetOut(standard)
            End Try
        End Using
        Return output.ToString()
    End Function

    '*** 保存年限 from 大分類 ***

    <Theory>
    <InlineData("設計", 10)>
    <InlineData("総務管理", 10)>
    <InlineData("原価管理", 10)>
    <InlineData("経理管理", 5)>
    Public Sub CategoryGivesRetentionAndDisposalYear(ByVal category As String, ByVal years As Integer)
        Using form As New Form1()
            ' The asserts rely on the form filling the retention and disposal boxes as soon as the
            ' category's Text is set, without the form being shown.
            form.Daibunrui_ComboBox2.Text = category
            Assert.Equal(years.ToString(), form.HozonNen_TextBox18.Text)
            Assert.Equal((year + years).ToString(), form.Haikiyotei_TextBox19.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("", "Bunsyo_TextBox3")>
    <InlineData("", "Koumoku_L_TextBox4")>
    <InlineData("", "Koumoku_L_TextBox5")>
    <InlineData("", "Koumoku_L_TextBox6")>
    <InlineData("Tab2_", "Bunsyo_TextBox3")>
    Public Sub TextInABoxKeepsRetentionUntilItIsEmptied(ByVal tab As String, ByVal name As String)
        Using form As New Form1()
            Dim category As Control = Box(form, tab & "Daibunrui_ComboBox2")
            Dim retention As Control = Box(form, tab & "HozonNen_TextBox18")
            Dim entry As Control = Box(form, tab & name)
            ' Trace: 設計 gives 10, typing abc freezes it, 経理管理 then leaves 10, and emptying the
            ' entry lets the 5 of 経理管理 through.
            category.Text = "設計"
            entry.Text = "abc"
            category.Text = "経理管理"
            Assert.Equal("10", retention.Text)
            entry.Text = ""
            Assert.Equal("5", retention.Text)
        End Using
    End Sub

    '*** 廃棄予定年 from 保存年限 ***

    <Theory>
    <InlineData("")>
    <InlineData("Tab2_")>
    Public Sub RetentionGivesDisposalYear(ByVal tab As String)
        Using form As New Form1()
            Dim retention As Control = Box(form, tab & "HozonNen_TextBox18")
            Dim disposal As Control = Box(form, tab & "Haikiyotei_TextBox19")
            Dim secret As Control = Box(form, tab & "Motidasi_TextBox22")
            Dim culture As CultureInfo = CultureInfo.CurrentCulture
            ' The invariant culture's date text begins with the month, not the year.
            CultureInfo.CurrentCulture = CultureInfo.InvariantCulture
            Try
                ' Only this assignment runs under the invariant culture, so the disposal year must
                ' not come from how the current culture writes dates.
                retention.Text = "3"
            Finally
                CultureInfo.CurrentCulture = culture
            End Try
            Assert.Equal((year + 3).ToString(), disposal.Text)
            ' 永 and full-width １０ both blank the disposal year and set 秘; an empty retention
            ' blanks both.
            retention.Text = "永"
            Assert.Equal("", disposal.Text)
            Assert.Equal("秘", secret.Text)
            ' Reset to 3 before each case, so each assert sees a change from a plain number rather
            ' than from the previous case.
            retention.Text = "3"
            retention.Text = "１０"
            Assert.Equal("", disposal.Text)
            Assert.Equal("秘", secret.Text)
            retention.Text = "3"
            retention.Text = ""
            Assert.Equal("", disposal.Text)
            Assert.Equal("", secret.Text)
        End Using
    End Sub

    '*** Secrecy keywords ***

    <Theory>
    <InlineData("", "Bunsyo_TextBox3", "情報")>
    <InlineData("", "Koumoku_L_TextBox4", "機密")>
    <InlineData("", "Koumoku_L_TextBox5", "情報")>
    <InlineData("", "Koumoku_L_TextBox6", "機密")>
    <InlineData("Tab2_", "Koumoku_L_TextBox4", "情報")>
    Public Sub KeywordsWriteSecretAndPermanent(ByVal tab As String, ByVal name As String, ByVal permanent As String)
        Using form As New Form1()
            Dim retention As Control = Box(form, tab & "HozonNen_TextBox18")
            Dim disposal As Control = Box(form, tab & "Haikiyotei_TextBox19")
            Dim secret As Control = Box(form, tab & "Motidasi_TextBox22")
            Dim entry As Control = Box(form, tab & name)
            Box(form, tab & "Daibunrui_ComboBox2").Text = "設計"
            ' 議事録 changes nothing; 受注記録 sets 秘 but keeps 10 years; text with 情報 or 機密 sets 永 and 秘
            ' and blanks the disposal year.
            entry.Text = "議事録"
            Assert.Equal("10", retention.Text)
            Assert.Equal("", secret.Text)
            entry.Text = "受注記録"
            Assert.Equal("秘", secret.Text)
            Assert.Equal("10", retention.Text)
            Assert.Equal((year + 10).ToString(), disposal.Text)
            entry.Text = permanent & "資料"
            Assert.Equal("永", retention.Text)
            Assert.Equal("秘", secret.Text)
            Assert.Equal("", disposal.Text)
        End Using
    End Sub

    '*** 入力テキスト削除 ***

    <Fact>
    Public Sub ClearEmptiesEveryBoxAndKeepsColours()
        Using form As New Form1()
            ' Every text and combo box on both tabs starts non-empty, so the clear must reach each
            ' of them.
            Dim boxes = EveryControl(form).Where(Function(c) TypeOf c Is TextBox OrElse TypeOf c Is ComboBox).ToList()
            For Each filled As Control In boxes
                filled.Text = "1"
            Next
            ' Set after the loop because "1" is not a category and so would give no retention.
            form.Daibunrui_ComboBox2.Text = "設計"
            form.Tab2_Daibunrui_ComboBox2.Text = "経理管理"
            form.Blue_RadioButton.Checked = True
            form.Tab2_Red_RadioButton.Checked = True
            Click(form, form.textDelete_Button, DialogResult.OK)
            Assert.All(boxes, Sub(c) Assert.Equal("", c.Text))
            Assert.True(form.Blue_RadioButton.Checked)
            Assert.True(form.Tab2_Red_RadioButton.Checked)
        End Using
    End Sub

    '*** 決定 ***

    <Theory>
    <InlineData("Red_RadioButton", "Tab2_Blue_RadioButton", "Macro1", "Macro7")>
    <InlineData("Blue_RadioButton", "Tab2_Red_RadioButton", "Macro2", "Macro6")>
    <InlineData("Yellow_RadioButton", "Tab2_Green_RadioButton", "Macro3", "Macro9")>
    <InlineData("Green_RadioButton", "Tab2_Yellow_RadioButton", "Macro4", "Macro8")>
    <InlineData(Nothing, Nothing, "Macro5", "Macro10")>
    Public Sub DecideRunsTheChosenColourMacros(ByVal colour As String, ByVal tab2Colour As String,
                                               ByVal macro As String, ByVal tab2Macro As String)
        Using form As New Form1()
            ' With no colour chosen, Macro5 and Macro10 run; the first tab's macro is always
            ' printed before Tab2's, following the order of Run calls.
            If colour IsNot Nothing Then
                CType(Box(form, colour), RadioButton).Checked = True
                CType(Box(form, tab2Colour), RadioButton).Checked = True
            End If
            Dim output As String = Click(form, form.OK_Button, DialogResult.Yes)
            ' Workbook.Name keeps only the part after the last slash, so the full template path
            ' does not show here.
            Assert.StartsWith("Workbook エクセルテンプレートファイル.xls" & vbLf & "Run " & macro & vbLf & "Run " & tab2Macro & vbLf, output)
        End Using
    End Sub

    <Fact>
    Public Sub DecideWritesBothTabsIntoTheirCells()
        Using form As New Form1()
            form.Cabine_ComboBox1.Text = "共通資料"
            form.Daibunrui_ComboBox2.Text = "設計"
            form.Tab2_Cabine_ComboBox1.Text = "個人資料"
            form.Tab2_Kaisyamei_TextBox23.Text = "本社"
            ' The first tab writes to column 8 and Tab2 to columns 17 and 19; Tab2 has no
            ' category, so its retention cell is written empty, without 年.
            Dim output As String = Click(form, form.OK_Button, DialogResult.Yes)
            Assert.Contains(vbLf & "Cells(2, 8) = 共通資料" & vbLf, output)
            Assert.Contains(vbLf & "Cells(23, 8) = 10年" & vbLf, output)
            Assert.Contains(vbLf & "Cells(24, 8) = " & (year + 10) & "年" & vbLf, output)
            Assert.Contains(vbLf & "Cells(2, 19) = 個人資料" & vbLf, output)
            Assert.Contains(vbLf & "Cells(23, 19) = " & vbLf, output)
            Assert.Contains(vbLf & "Cells(29, 17) = 本社" & vbLf, output)
        End Using
    End Sub

    <Fact>
    Public Sub DecideAnsweredNoWritesNothing()
        Using form As New Form1()
            Dim texts As New List(Of String)
            ' Answering No to the single confirmation opens no workbook, so nothing is printed.
            Assert.Equal("", Click(form, form.OK_Button, DialogResult.No, texts))
            Assert.Equal({"入力内容をエクセルテンプレートファイルに反映させますか？"}, texts)
        End Using
    End Sub

    <Fact>
    Public Sub DecideWithoutTemplateNamesTheMissingPath()
        Dim started As String = Environment.CurrentDirectory
        ' A new random directory holds no template, so Workbooks.Open throws on the missing file.
        Dim empty As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Using form As New Form1()
            Dim texts As New List(Of String)
            ' Switched only around the click and restored in Finally, so other tests still find
            ' the template in the starting directory.
            Environment.CurrentDirectory = empty
            Try
                Assert.Equal("", Click(form, form.OK_Button, DialogResult.Yes, texts))
            Finally
                Environment.CurrentDirectory = started
                Directory.Delete(empty)
            End Try
            ' Two boxes: the confirmation, then one whose text starts with the empty directory
            ' joined to the template name.
            Assert.Equal(2, texts.Count)
            Assert.StartsWith(empty & "\エクセルテンプレートファイル.xls" & vbCrLf, texts(1))
        End Using
    End Sub

    '*** 終了 ***

    <Fact>
    Public Sub QuitEndsTheMessageLoop()
        ' fallback fires after five seconds only if the message loop is still running; it clears
        ' ended and closes the form, so the test fails instead of hanging.
        Using form As New Form1(), fallback As New Timer With {.Interval = 5000}
            Dim ended As Boolean = True
            ' Shown is raised from inside Application.Run, so the quit button is clicked while the
            ' message loop is running.
            AddHandler form.Shown, Sub() form.appClose_Button.PerformClick()
            AddHandler fallback.Tick, Sub()
                                          ended = False
                                          form.Close()
                                      End Sub
            fallback.Start()
            Application.Run(form)
            Assert.True(ended)
        End Using
    End Sub

    Private Shared Function EveryControl(ByVal parent As Control) As IEnumerable(Of Control)
        ' Lazy depth-first walk: each control comes before its descendants, children in Controls
        ' order.
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(EveryControl(c)))
    End Function
End Class
