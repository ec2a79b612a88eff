'====================================================================
' 起動・担当者確認・Shift 表示・終了
'====================================================================
Public Class 起動テスト

    <Fact>
    Public Sub 起動するとヘッダーとファンクションキーを表示する()
        Using g As New 起動画面()
            ' Header labels 0 to 2 hold the system name, screen name and version.
            Assert.Equal("在庫管理：棚卸状況表", g.文("lblHP_NAME0"))
            Assert.Equal("棚卸状況表", g.文("lblHP_NAME1"))
            Assert.Equal("Ver 1.0.0.0", g.文("lblHP_NAME2"))
            ' Labels 3 to 9 are joined with no separator, so captions and values run together.
            Assert.Equal("店舗番号:1端末番号:1担当者:1山田　太郎",
                         String.Concat(Enumerable.Range(3, 7).Select(Function(i) g.文("lblHP_NAME" & i))))
            ' Unassigned positions read as a lone space followed by (無効).
            Assert.Equal(New String() {"F1 終了", " (無効)", "F3 中止", " (無効)", "F5 表示(無効)", "F6 即印字(無効)", "F7 ＰＤＦ(無効)",
                                       "F8 ＣＳＶ(無効)", " (無効)", " (無効)", " (無効)", "F12 実行"},
                         Enumerable.Range(1, 12).Select(Function(i) g.キー表示(i)).ToArray())
            '店舗範囲は初期値
            Assert.Equal("0", g.文("txt店舗From"))
            Assert.Equal("99999", g.文("txt店舗To"))
            '設計の大きさで表示され、コンボの矢印は欄に重ならない
            For Each strSide As String In {"From", "To"}
                Dim txt As Control = g.部品("txt店舗" & strSide), cbo As Control = g.部品("cbo店舗" & strSide)
                ' The combo's left edge must lie at or right of its text box's right edge; the
                ' side name is the failure message.
                Assert.True(g.値(Function() cbo.Left >= txt.Right), strSide)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub 画面定義が読めなければメッセージ90を出して閉じる()
        ' The original bytes are kept and written back in Finally, so later tests get the real
        ' file even if an assertion fails.
        Dim strXML As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "INI", "MT0732_棚卸状況表.xml")
        Dim bytXML() As Byte = IO.File.ReadAllBytes(strXML)
        Try
            ' An unclosed element makes the screen definition unreadable.
            IO.File.WriteAllText(strXML, "<XmlData><Xml店舗>")
            Using g As New 起動画面()
                Assert.Equal("画面定義ファイルが読み込めません。", g.メッセージ())
                ' 終了した waits up to 10 seconds for the UI thread to end.
                Assert.True(g.終了した())
            End Using
        Finally
            IO.File.WriteAllBytes(strXML, bytXML)
        End Try
    End Sub

    <Fact>
    Public Sub 未登録の担当者は担当者検索を開きメッセージ87を出す()
        Using g As New 起動画面("担当者=99")
            Dim frmGET As Form = g.ダイアログ("mfrmMASTER_GET")
            Dim lvw As Control = g.部品("lvwMASTER", frmGET)
            ' The names come from subitem 1 of each ListView row, read on the UI thread.
            Assert.Equal("山田　太郎,佐藤　花子,鈴木　一郎,高橋　美咲,田中　健",
                         g.値(Function() String.Join(",", DirectCast(lvw, ListView).Items.Cast(Of ListViewItem).Select(Function(x) x.SubItems(1).Text))))
            g.キー("Escape")
            ' After Escape the header shows the error text, and label 8 keeps the unregistered
            ' code 99.
            g.待つ(Function() g.文("lblHP_NAME9") = "担当者が登録されていません。")
            Assert.Equal("99", g.文("lblHP_NAME8"))
        End Using
    End Sub

    <Fact>
    Public Sub Shiftを押している間はキー13から24を表示する()
        Using g As New 起動画面()
            g.キー("F3")
            ' Shift is held with keydown and released in Finally, so a failed assertion cannot
            ' leave Shift pressed for later tests.
            g.xdotool("keydown shift")
            Try
                g.待つ(Function() g.キー表示(1) = "F1  担当者")
                Assert.Equal("F5  設定", g.キー表示(5))
            Finally
                g.xdotool("keyup shift")
            End Try
            ' After release the labels return to the normal F1 to F12 captions.
            g.待つ(Function() g.キー表示(1) = "F1 終了")
        End Using
    End Sub

    <Fact>
    Public Sub F1でプログラムを終了する()
        Using g As New 起動画面()
            ' Two Tabs move focus through the combo before F1 is pressed.
            g.キー("Tab Tab")          'コンボにフォーカスを通してからでも終了できる
            g.キー("F1")
            Assert.True(g.終了した())
        End Using
    End Sub

End Class
