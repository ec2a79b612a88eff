'====================================================================
' F12 検索（店舗毎の棚卸数量）と F3 中止
'====================================================================
Public Class 検索テスト

    '/// <summary>表示行 n の店舗・名称・数量（非表示は空）</summary>
    Private Function 行(ByVal g As 起動画面, ByVal intI As Integer) As String
        ' Controls are numbered with a two-digit suffix, so row 1 is read from txtTENPO_01,
        ' lblNAME_01 and txtKOSU_01.
        Dim strNo As String = Format(intI, "00")
        ' A hidden row yields "", which lets callers wait for the first row to appear and check
        ' that the row after the last store stays blank.
        If Not g.値(Function() g.部品("txtTENPO_" & strNo).Visible) Then Return ""
        ' The three texts are joined with single spaces, and the quantity keeps the text box
        ' formatting, e.g. "5 秋田店 1,550".
        Return g.文("txtTENPO_" & strNo) & " " & g.文("lblNAME_" & strNo) & " " & g.文("txtKOSU_" & strNo)
    End Function

    ''' <summary>
    ''' Enter moves focus from From to To and then to the combo, so this F12 also checks that
    ''' searching works with focus on the combo.
    ''' </summary>
    <Fact>
    Public Sub F12で範囲の全店舗を店舗毎の合計で表示する()
        Using g As New 起動画面()
            'From、Enter、To、Enter でフォーカスはコンボへ移り、そこで F12
            g.打替("1")
            g.キー("Return")
            g.打替("7")
            g.キー("Return F12")
            Dim frm集計 As Form = g.ダイアログ("frm集計明細")
            Assert.Equal("店舗：1 ～ 7" & vbCrLf & "集計項目：31", g.文("lblCond", frm集計))
            g.キー("Return")
            g.待つ(Function() 行(g, 1) <> "")
            ' Return and F12 went out in one xdotool call, so after the dialog closes no second
            ' dialog may be open.
            Assert.False(g.ダイアログ有("frm集計明細"))      'F12 は一度だけ効く
            ' Eight rows are read so that the blank eighth row shows nothing follows the seven
            ' stores.
            Assert.Equal(New String() {"1 北海道店 35", "2 青森店 10", "3 岩手店 0", "4 宮城店 0", "5 秋田店 1,550", "6 山形店 0", "7 福島店 8", ""},
                         Enumerable.Range(1, 8).Select(Function(i) 行(g, i)).ToArray())
            '在庫 0 はピンク／赤
            Assert.Equal(Color.LightPink, g.値(Function() g.部品("txtKOSU_03").BackColor))
            ' A row with zero stock gets a pink quantity and a red name.
            Assert.Equal(Color.Red, g.値(Function() g.部品("lblNAME_03").ForeColor))
            ' A row with stock keeps a white quantity.
            Assert.Equal(Color.White, g.値(Function() g.部品("txtKOSU_01").BackColor))
            ' Once rows are shown, F5 to F7 become enabled while F8 stays disabled.
            Assert.Equal(New String() {"F5 表示", "F6 即印字", "F7 ＰＤＦ", "F8 ＣＳＶ(無効)"},
                         Enumerable.Range(5, 4).Select(Function(i) g.キー表示(i)).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub 棚卸Type1は項目32を集計する()
        ' With 棚卸Type=1 the dialog shows item 32 instead of 31, and store 2 totals 7 instead of
        ' 10.
        Using g As New 起動画面("棚卸Type=1")
            g.範囲検索("2", "2")
            Dim frm集計 As Form = g.ダイアログ("frm集計明細")
            Assert.Equal("店舗：2 ～ 2" & vbCrLf & "集計項目：32", g.文("lblCond", frm集計))
            g.キー("Return")
            g.待つ(Function() 行(g, 1) = "2 青森店 7")
        End Using
    End Sub

    <Fact>
    Public Sub 件数超えは45店舗まで_該当なしはメッセージ15_キャンセルはメッセージ3()
        Using g As New 起動画面()
            ' With the default range 0 to 99999 every store matches, so the over-45 message
            ' appears and only rows 1 to 45 are filled.
            g.キー("F12")
            g.ダイアログ("frm集計明細")
            g.キー("Return")
            Assert.Equal("表示店舗は最高４５店舗です。それ以上は表示できません。", g.メッセージ())
            g.待つ(Function() 行(g, 45) = "45 宮崎店 0")
            Assert.Equal("1 北海道店 35", 行(g, 1))
            g.キー("F12")
            g.ダイアログ("frm集計明細")
            ' Escape on the confirmation dialog cancels the search.
            g.キー("Escape")
            Assert.Equal("処理を中止しました。", g.メッセージ())
            ' No store lies in 100 to 200, so confirming gives the no-data message.
            g.範囲検索("100", "200")
            g.ダイアログ("frm集計明細")
            g.キー("Return")
            Assert.Equal("データが存在していません。", g.メッセージ())
        End Using
    End Sub

    <Fact>
    Public Sub 担当者エラー中のF12はメッセージ17で検索しない()
        ' 担当者=99 is not registered, so the person search dialog opens at startup; Escape leaves
        ' the person unconfirmed.
        Using g As New 起動画面("担当者=99")
            g.ダイアログ("mfrmMASTER_GET")
            g.キー("Escape")
            g.待つ(Function() Not g.ダイアログ有("mfrmMASTER_GET"))
            g.キー("F12")
            ' The refusal goes to the message label, not to a message box, and no dialog opens.
            Assert.Equal("担当者が確定していないため検索できません。", g.文("lblFP_MSG"))
            Assert.False(g.ダイアログ有("frm集計明細"))
        End Using
    End Sub

    <Fact>
    Public Sub F3で店舗範囲を初期値に戻し表示を消す()
        Using g As New 起動画面()
            g.範囲検索("1", "7")
            g.ダイアログ("frm集計明細")
            g.キー("Return")
            g.待つ(Function() 行(g, 1) <> "")
            ' F3 clears the rows, restores the range to 0 and 99999, and disables F5 to F8 again.
            g.キー("F3")
            Assert.Equal("", 行(g, 1))
            Assert.Equal("0", g.文("txt店舗From"))
            Assert.Equal("99999", g.文("txt店舗To"))
            Assert.Equal(New String() {"F5 表示(無効)", "F6 即印字(無効)", "F7 ＰＤＦ(無効)", "F8 ＣＳＶ(無効)"},
                         Enumerable.Range(5, 4).Select(Function(i) g.キー表示(i)).ToArray())
        End Using
    End Sub

End Class
