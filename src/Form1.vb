' Converts years between the Gregorian calendar and Japanese era years (Meiji, Taisho, Showa,
' Heisei) on a form. Pressing Enter in the Gregorian year box runs swConvert, which writes the era
' year and how many years ago it was. Pressing Enter in the era year box runs wsConvert, which
' uses the checked era radio button to compute the Gregorian year. Load checks the Showa button so
' an era is selected from the start.
Partial Public Class Form1

    Public Sub New()

        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化コードを追加してください

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '昭和にチェックを入れておく
        showaRadioButton.Checked = True

    End Sub

    Public Function swConvert()
        '西暦入力→和暦返す変換を行う

        Dim zyy As Integer
        Dim syy As Integer

        ' Val reads leading digits only, so "abc" gives 0 and hits the error branch, while "1990年"
        ' gives 1990.
        syy = Val(syyTextBox.Text)

        If syy < 1 Then
            'エラーメッセージ
            MsgBox("入力値が正しくありません。")
            syyTextBox.Text = ""
            '年号TextBoxに何も返さない

        ElseIf syy < 1868 Then
            MsgBox("このプログラムでの変換対象は1868年以降です。Nengo2ならば1573年から対応しています。")
            syyTextBox.Text = ""
            '年号TextBoxに何も返さない

        Else
            '明治と大正の変わり目は1912年（旧暦1912年1月1日生まれの朝鮮王族のかたもいたようですが・・・）
            '大正と昭和の変わり目は1926年
            '昭和と平成の境目は1989年

            '1868年から1912年

            If syy = 1868 Then
                zWarekiTextBox.Text = "明治元年"
            End If

            '1868年以外

            If syy > 1868 And syy < 1912 Then
                ' The Meiji year is syy minus the year before Meiji 1, e.g. 1900 - 1867 = 33 →
                ' 明治33年.
                zyy = syy - 1867
                zWarekiTextBox.Text = "明治" + zyy.ToString + "年"
            End If

            If syy = 1912 Then
                ' The transition years 1912, 1926 and 1989 get fixed labels naming both the
                ' outgoing era's last year and the new era's first year.
                zWarekiTextBox.Text = "明治45年（大正元年）"
            End If

            'ここまで明治

            If syy > 1912 And syy < 1926 Then
                zyy = syy - 1911
                zWarekiTextBox.Text = "大正" + zyy.ToString + "年"
            End If

            '1912年以外

            If syy = 1926 Then
                zWarekiTextBox.Text = "大正15年（昭和元年）"
            End If

            '1926年以外

            If syy > 1926 And syy < 1989 Then
                zyy = syy - 1925
                zWarekiTextBox.Text = "昭和" + zyy.ToString + "年"
            End If

            If syy = 1989 Then
                zWarekiTextBox.Text = "昭和64年（平成元年）"
            End If

            If syy > 1989 Then
                zyy = syy - 1988
                ' For example, 2000 - 1988 = 12 → 平成12年.
                zWarekiTextBox.Text = "平成" + zyy.ToString + "年"
            End If

            ' This is the current year minus the input year, so a future year gives a negative
            ' count.
            swNenMae.Text = (Today.Year - syy).ToString

        End If

    End Function

    Public Function wsConvert()
        '和暦入力→西暦返す変換を行う

        Dim zyy As Integer

        Dim wyy As Integer = Val(wyyTextBox.Text)

        ' "元" (first year) isn't numeric, so Val gives 0; it is mapped to 1 before the range
        ' check.
        If wyyTextBox.Text = "元" Then
            wyy = 1
        End If

        If wyy < 1 Then
            'エラーメッセージ
            MsgBox("入力値が正しくありません。")
            wyyTextBox.Text = ""
            '年号TextBoxに何も返さない

        Else
            If meijiRadioButton.Checked = True Then
                ' Each offset is the Gregorian year before that era's year 1, e.g. Showa 20 + 1925
                ' = 1945.
                zyy = wyy + 1867
            End If

            If taishoRadioButton.Checked = True Then
                zyy = wyy + 1911
            End If

            If showaRadioButton.Checked = True Then
                zyy = wyy + 1925
            End If

            If heiseiRadioButton.Checked = True Then
                zyy = wyy + 1988
            End If
            zSeirekiTextBox.Text = zyy.ToString + "年"

            'ここで現在の年度を調べて、生まれた年が現在の年度より何年前なのかを表示する

            wsNenMae.Text = (Today.Year - zyy).ToString
        End If
    End Function

    Private Sub syyTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles syyTextBox.KeyPress
        '西暦入力→和暦返す変換関数への入口(Keypressイベントハンドラ)

        If e.KeyChar = ChrW(Keys.Enter) And Val(syyTextBox.Text) > 0 Then

            ' The handler only calls this for positive input, but years below 1868 still reach the
            ' second message.
            swConvert()

            ' Marking the key handled stops the TextBox's default processing of Enter.
            e.Handled = True 'イベント処理を済みにする
        End If
    End Sub

    Private Sub wyyTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles wyyTextBox.KeyPress
        '和暦入力→西暦返す変換関数への入口(Keypressイベントハンドラ)

        If e.KeyChar = ChrW(Keys.Enter) AndAlso (wyyTextBox.Text = "元" Or Val(wyyTextBox.Text) > 0) Then
            ' Unlike the Gregorian box, this box also accepts "元" as well as positive numbers.
            wsConvert()
            e.Handled = True 'イベント処理を済みにする
        End If
    End Sub
End Class
