'====================================================================
' 担当者変更（Shift+F1）とファンクションキーマニュアル（Shift+F5）
'====================================================================
Public Class 担当者設定テスト

    <Fact>
    Public Sub ShiftF1でパスワードなしの担当者に変わり検索できるようになる()
        ' Starting as 担当者=99 opens the search at once. It is cancelled, then shift+F1 reopens it
        ' and the third entry, which asks for no password, is chosen.
        Using g As New 起動画面("担当者=99")
            g.ダイアログ("mfrmMASTER_GET")
            g.キー("Escape")
            g.待つ(Function() Not g.ダイアログ有("mfrmMASTER_GET"))
            g.キー("shift+F1")
            g.ダイアログ("mfrmMASTER_GET")
            g.キー("Down Down Return")
            ' The name and code labels must show the new staff member, From is reset, and F12 must
            ' open frm集計明細.
            g.待つ(Function() g.文("lblHP_NAME9") = "鈴木　一郎")
            Assert.Equal("3", g.文("lblHP_NAME8"))
            Assert.Equal("0", g.文("txt店舗From"))       '画面は初期化
            g.キー("F12")
            g.ダイアログ("frm集計明細")
        End Using
    End Sub

    <Fact>
    Public Sub パスワードの違いはメッセージ31で検索に戻り正しければ変わる()
        Using g As New 起動画面()
            g.キー("shift+F1")
            g.ダイアログ("mfrmMASTER_GET")
            ' The second entry asks for a password. A wrong one shows the message and returns to
            ' the list, and 1234 switches to staff code 2.
            g.キー("Down Return")
            g.ダイアログ("frmPassWord")
            g.入力("1")
            g.キー("Return")
            Assert.Equal("パスワードが違います。", g.メッセージ())
            g.ダイアログ("mfrmMASTER_GET")
            g.キー("Down Return")
            g.ダイアログ("frmPassWord")
            g.入力("1234")
            g.キー("Return")
            g.待つ(Function() g.文("lblHP_NAME9") = "佐藤　花子")
            Assert.Equal("2", g.文("lblHP_NAME8"))
        End Using
    End Sub

    <Fact>
    Public Sub ShiftF5でキーの説明を出し閉じると元の表示に戻る()
        Using g As New 起動画面()
            g.キー("shift+F5")
            Dim frm設定 As Form = g.ダイアログ("FrmMT0732_設定")
            Dim lst As Control = g.部品("lstKEY", frm設定)
            ' The list must hold exactly these nine entries, in this order.
            Assert.Equal(New String() {"F1　終了", "F3　中止", "F5　表示", "F6　即印字", "F7　ＰＤＦ", "F8　ＣＳＶ", "F12　実行", "Shift+F1　担当者", "Shift+F5　設定"},
                         g.値(Function() DirectCast(lst, ListBox).Items.Cast(Of String).ToArray()))
            g.キー("Escape")
            g.待つ(Function() Not g.ダイアログ有("FrmMT0732_設定"))
            ' After the dialog closes, key 1's caption reads F1 終了 with a half-width space, unlike
            ' the full-width space in the list.
            Assert.Equal("F1 終了", g.キー表示(1))
        End Using
    End Sub

End Class
