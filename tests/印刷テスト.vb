'====================================================================
' F5 プレビュー・F6 即印字・F7 PDF 書出し
' Alt+PrintScreen の代わり：クリップボードに文字を置き、画面イメージを ScreenImage.bmp に置く。
'====================================================================
Public Class 印刷テスト

    '/// <summary>店舗 1～7 を検索し、画面取込みの代わりを用意する</summary>
    Private Sub 検索と画面取込(ByVal g As 起動画面)
        ' UI tests open 起動画面, call 範囲検索 with 1 and 7 and go through frm集計明細, then put text on the
        ' clipboard and save the form as ScreenImage.bmp before any print key. The F5 test checks
        ' that the preview control has a document. The F6 test checks lblFP_MSG for the success
        ' text, that the From box holds 1, and that the user's PDF folder gains a file. The F7
        ' test checks the cancel and wrong-extension texts and that only b.PDF is written, holding
        ' an image.
        g.範囲検索("1", "7")
        g.ダイアログ("frm集計明細")
        g.キー("Return")
        g.待つ(Function() g.部品("txtTENPO_01").Visible)
        g.値(Function()
                Clipboard.SetText("MT0732")
                Using bmp As New Bitmap(g.frm.Width, g.frm.Height)
                    g.frm.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
                    bmp.Save("ScreenImage.bmp", Imaging.ImageFormat.Bmp)
                End Using
                Return True
            End Function)
    End Sub

    <Fact>
    Public Sub F5で画面イメージのプレビューを出す()
        Using g As New 起動画面()
            検索と画面取込(g)
            g.キー("F5")
            Dim frm印刷 As Form = g.ダイアログ("mFrmRptPrint")
            Dim ppc As PrintPreviewControl = DirectCast(g.部品("ppcPreview", frm印刷), PrintPreviewControl)
            Assert.NotNull(g.値(Function() ppc.Document))
            g.キー("alt+F4")
            g.待つ(Function() Not g.ダイアログ有("mFrmRptPrint"))
        End Using
    End Sub

    <Fact>
    Public Sub F6でプリンターへ印刷しメッセージ25を出す()
        Dim strPDF As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Counting the files already in the PDF folder lets the final check see only a new one; a
        ' missing folder counts as zero.
        Dim intPDF As Integer = If(IO.Directory.Exists(strPDF), IO.Directory.GetFiles(strPDF).Length, 0)
        Using g As New 起動画面()
            検索と画面取込(g)
            ' The From box must hold focus after the capture; the later check of its text relies
            ' on that.
            Assert.Equal("txt店舗From", g.値(Function() g.frm.ActiveControl.Name))
            g.キー("F6")
            g.待つ(Function() g.文("lblFP_MSG") = "データ印刷に成功しました。")
            'フォーカスは From に戻り、画面取込みで文字が入らず、離れても例外にならない。続く F7 も効く
            g.キー("Tab")
            Assert.Equal("1", g.文("txt店舗From"))
            g.キー("F7")
            g.ダイアログ("DialogForm")
            g.キー("Escape")
        End Using
        '仮想 PDF プリンターに 1 ページ届く
        For intI As Integer = 1 To 100
            ' Polls up to 100 times, 200 ms apart, about 20 seconds, for the count to rise, then
            ' asserts once.
            If IO.Directory.Exists(strPDF) AndAlso IO.Directory.GetFiles(strPDF).Length > intPDF Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.True(IO.Directory.GetFiles(strPDF).Length > intPDF)
    End Sub

    <Fact>
    Public Sub F7で保存先を選べばPDFを書き_キャンセルと拡張子違いはメッセージ()
        ' A fresh folder named by a GUID keeps files from earlier runs out of the single-file
        ' check at the end.
        Dim strDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "MT0732_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(strDir)
        Using g As New 起動画面()
            検索と画面取込(g)
            'キャンセル
            g.キー("F7")
            g.ダイアログ("DialogForm")    '保存ダイアログ（ファイル名は選択済み）
            g.キー("Escape")
            g.待つ(Function() g.文("lblFP_MSG") = "ＰＤＦ書出しを中止しました。")
            '拡張子違い
            g.キー("F7")
            g.ダイアログ("DialogForm")    '保存ダイアログ（ファイル名は選択済み）
            g.入力(IO.Path.Combine(strDir, "a.txt"))
            g.キー("Return")
            g.待つ(Function() g.文("lblFP_MSG") = "ファイルの拡張子が正しくありません。")
            '書出し
            g.キー("F7")
            g.ダイアログ("DialogForm")    '保存ダイアログ（ファイル名は選択済み）
            g.入力(IO.Path.Combine(strDir, "b.PDF"))
            g.キー("Return")
            g.待つ(Function() g.文("lblFP_MSG") = "ＰＤＦ書出しが完了しました。")
        End Using
        ' Only b.PDF may exist, so the cancelled attempt and the .txt name must have written
        ' nothing.
        Assert.Equal(New String() {"b.PDF"}, IO.Directory.GetFiles(strDir).Select(Function(x) IO.Path.GetFileName(x)).ToArray())
        Dim strPDF As String = Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(IO.Path.Combine(strDir, "b.PDF")))
        Assert.StartsWith("%PDF", strPDF)
        Assert.Contains("/Subtype/Image", strPDF)
        IO.Directory.Delete(strDir, True)
    End Sub

End Class
