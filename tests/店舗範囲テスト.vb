'====================================================================
' 店舗範囲の入力・チェック・コンボ・店舗検索
'====================================================================
Public Class 店舗範囲テスト

    ''' <summary>
    ''' Returns the Name of whichever control has focus on g.frm, read through g.値 like the other
    ''' screen values here, so each test can check where focus ended after a key.
    ''' </summary>
    Private Function フォーカス(ByVal g As 起動画面) As String
        Return g.値(Function() g.frm.ActiveControl.Name)
    End Function

    <Fact>
    Public Sub 店舗コードを入れて離れると店舗名を出し空欄は初期値に戻す()
        Using g As New 起動画面()
            Assert.Equal("", g.文("lbl店舗NmFrom"))       '0 は名称なし
            ' The first typed text lands in the From box, so From holds focus at start; leaving it
            ' with Tab must fill the From name label for code 5.
            g.打替("5")
            g.キー("Tab")
            Assert.Equal("秋田店", g.文("lbl店舗NmFrom"))
            ' Tab moved focus to To, so 500 is typed there and shift+Tab leaves To to run its
            ' lookup.
            g.打替("500")
            g.キー("shift+Tab")
            Assert.Equal("", g.文("lbl店舗NmTo"))          '未登録の店舗
            g.キー("Tab")
            ' Clearing To and leaving it must put back 99999, the top of the 0-99999 range, with
            ' focus expected to stay on To.
            g.打替("")
            g.キー("shift+Tab")
            Assert.Equal("99999", g.文("txt店舗To"))
            Assert.Equal("txt店舗To", フォーカス(g))
        End Using
    End Sub

    <Fact>
    Public Sub FromがToより大きいとメッセージ16を出しToに戻る()
        Using g As New 起動画面()
            ' From 10 and To 5 make an inverted range, so leaving To must show the range message
            ' and keep focus on To.
            g.打替("10")
            g.キー("Tab")
            g.打替("5")
            g.キー("shift+Tab")
            Assert.Equal("範囲の指定が正しくありません。", g.文("lblFP_MSG"))
            Assert.Equal("txt店舗To", フォーカス(g))
        End Using
    End Sub

    <Fact>
    Public Sub 数字以外は打っても入らず_貼り付けた数値でない値は欄のメッセージを出しフォーカスを戻す()
        Using g As New 起動画面()
            '5 桁までなので範囲外の数値は打てない。貼り付けた文字は範囲チェックで止まる
            g.値(Function()
                    ' The clipboard is set inside g.値, which needs a returned value, hence the
                    ' dummy True.
                    Clipboard.SetText("a1")
                    Return True
                End Function)
            ' Select-all and paste put a1 into From without going through key filtering, so Tab
            ' reaches the range check instead.
            g.キー("ctrl+a ctrl+v Tab")
            Assert.Equal("入力は 0-99999 です。", g.メッセージ())
            ' Focus coming back is waited for, not asserted at once, and the pasted text stays in
            ' the box.
            g.待つ(Function() フォーカス(g) = "txt店舗From")
            Assert.Equal("a1", g.文("txt店舗From"))
            g.打替("1")
            g.キー("Tab")
            g.打替("12")
            ' Letters typed after 12 are refused, so To keeps 12, and Tab must then move focus off
            ' To.
            g.入力("abc")
            Assert.Equal("12", g.文("txt店舗To"))
            g.キー("Tab")
            g.待つ(Function() フォーカス(g) <> "txt店舗To")
        End Using
    End Sub

    <Fact>
    Public Sub EnterでFromをToへ写す()
        Using g As New 起動画面()
            ' Return on From copies 7 into To and moves focus there.
            g.打替("7")
            g.キー("Return")
            Assert.Equal("7", g.文("txt店舗To"))
            Assert.Equal("txt店舗To", フォーカス(g))
        End Using
    End Sub

    <Fact>
    Public Sub 処理店舗が決まっていればその店舗だけを表示し検索する()
        ' With 処理店舗=5, From is fixed at 5 and disabled, To is hidden, and after F12 and Return the
        ' detail form shows store 5 in its first row and no second row.
        Using g As New 起動画面("処理店舗=5")
            Assert.Equal("5", g.文("txt店舗From"))
            Assert.Equal("秋田店", g.文("lbl店舗NmFrom"))
            Assert.False(g.値(Function() g.部品("txt店舗From").Enabled))
            Assert.False(g.値(Function() g.部品("txt店舗To").Visible))
            g.キー("F12")
            g.ダイアログ("frm集計明細")
            g.キー("Return")
            g.待つ(Function() g.部品("txtTENPO_01").Visible)
            Assert.Equal("5", g.文("txtTENPO_01"))
            Assert.False(g.値(Function() g.部品("txtTENPO_02").Visible))
        End Using
    End Sub

    <Fact>
    Public Sub コンボで選んだ店舗のコードと名称を書く()
        Using g As New 起動画面()
            Dim cbo As ComboBox = DirectCast(g.部品("cbo店舗From"), ComboBox)
            ' The combo is expected to list 47 stores.
            Assert.Equal(47, g.値(Function() cbo.Items.Count))
            '開いた一覧はコンボの元の位置の下に出る。3 行目をクリック
            Dim pt As Point = g.値(Function() cbo.PointToScreen(New Point(10, cbo.Height + cbo.ItemHeight * 5 \ 2)))
            g.クリック(cbo)
            g.xdotool("mousemove " & pt.X & " " & pt.Y & " click 1")
            ' Wait until From moves off its starting 0 before checking code 3 and 岩手店.
            g.待つ(Function() g.文("txt店舗From") <> "0")
            Assert.Equal("3", g.文("txt店舗From"))
            Assert.Equal("岩手店", g.文("lbl店舗NmFrom"))
        End Using
    End Sub

    <Fact>
    Public Sub 店舗検索でOKは選んだ店舗を書きキャンセルは変えない()
        Using g As New 起動画面()
            ' Home on From opens the store search, and Down Down Return picks the third entry,
            ' store 3.
            g.キー("Home")
            g.ダイアログ("mfrmMASTER_GET")
            g.キー("Down Down Return")
            g.待つ(Function() g.文("txt店舗From") = "3")
            Assert.Equal("岩手店", g.文("lbl店舗NmFrom"))
            '店舗 To をダブルクリックして検索を開き、キャンセル
            g.クリック(g.部品("txt店舗To"), "click --repeat 2 1")
            g.ダイアログ("mfrmMASTER_GET")
            ' To is read while the dialog is open, so the check after Escape shows that cancel
            ' left it unchanged.
            Dim strTo As String = g.文("txt店舗To")
            g.キー("Escape")
            g.待つ(Function() Not g.ダイアログ有("mfrmMASTER_GET"))
            Assert.Equal(strTo, g.文("txt店舗To"))
        End Using
    End Sub

End Class
