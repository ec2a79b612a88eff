' Handles function-key and Shift-key input, runs a store-range search, and shows quantity totals
' per store in up to 45 slots on the screen. F実行 goes through subSearch_Syori to FncGet_Exec.
' FncGet_Exec seeds gdtbMain with one row per in-range store from gdtbTenpo, sets up and shows the
' gFrm集計明細 dialog, and merges its gudtOutTable_1 rows into gdtbMain by TENPO, summing TOT1_KOSU.
' It then sorts by TENPO, and sub表示 fills the screen and enables the print and PDF keys. Print and
' PDF keys capture a screen bitmap and open mFrmRptPrint with a print type. subTANTO_Get and
' subTANTO_OK check the staff code and clear mblnERR_On, and F実行 refuses to search while that flag
' is set.
Imports MT0732.ModMT0732_Main

Partial Public Class mFrmMT0732
    Inherits System.Windows.Forms.Form

#Region "クラス内共通変数"
    '////////////////////////////////////////////////////////////////////
    '　クラス内共通宣言
    '////////////////////////////////////////////////////////////////////

#End Region

#Region "項目定義変換処理"
    '********************************************************************
    '　帳票ヘッダー項目定義変換処理														*
    '********************************************************************
    Private Sub sub帳票ヘッダー項目定義変換処理(ByVal strData() As String)
        ' Only element 1 of gudt帳票ヘッダー項目Data is filled. strData is read from index 1 to 30, so the
        ' caller must pass at least 31 elements with element 0 unused; a shorter array throws
        ' IndexOutOfRangeException.
        Dim i As Integer
        '
        i = 1
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm1 = strData(1)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm2 = strData(2)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm3 = strData(3)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm4 = strData(4)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm5 = strData(5)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm6 = strData(6)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm7 = strData(7)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm8 = strData(8)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm9 = strData(9)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm10 = strData(10)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm11 = strData(11)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm12 = strData(12)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm13 = strData(13)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm14 = strData(14)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm15 = strData(15)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm16 = strData(16)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm17 = strData(17)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm18 = strData(18)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm19 = strData(19)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm20 = strData(20)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm21 = strData(21)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm22 = strData(22)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm23 = strData(23)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm24 = strData(24)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm25 = strData(25)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm26 = strData(26)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm27 = strData(27)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm28 = strData(28)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm29 = strData(29)
        gudt帳票ヘッダー項目Data(i).mstrHeaderNm30 = strData(30)
    End Sub

    '********************************************************************
    '　ラジオボタン定義変換処理												    	*
    '********************************************************************
    Private Sub subラジオボタン定義変換処理(ByVal strData() As String, ByVal intI As Integer)
        '
        With gudtラジオボタン項目Data(intI)
            ' Index 0 is never read. Each of the four radio buttons takes three consecutive
            ' elements (flag, sum name, label), starting at 3, 6, 9 and 12. Location and size
            ' follow at 15 to 18, so the array needs at least 19 elements.
            .mintFlag = strData(1)
            .mstrGbxNm = strData(2)

            .mintRbnFlag1 = strData(3)
            .mstrSumNm1 = strData(4)
            .mstrRbnNm1 = strData(5)

            .mintRbnFlag2 = strData(6)
            .mstrSumNm2 = strData(7)
            .mstrRbnNm2 = strData(8)

            .mintRbnFlag3 = strData(9)
            .mstrSumNm3 = strData(10)
            .mstrRbnNm3 = strData(11)

            .mintRbnFlag4 = strData(12)
            .mstrSumNm4 = strData(13)
            .mstrRbnNm4 = strData(14)

            .mintLocationX = strData(15)
            .mintLocationY = strData(16)
            .mintSizeWidth = strData(17)
            .mintSizeHeight = strData(18)
        End With
    End Sub

    '********************************************************************
    '　項目定義変換処理														*
    '********************************************************************
    Private Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)
        '
        With gudt項目Data(intI)
            ' Elements 1 to 18 of strData go into gudt項目Data(intI) in this fixed order, with index
            ' 0 unused. An array shorter than 19 elements throws.
            .mstrName = strData(1)
            .mintFlag = strData(2)
            .mintKey = strData(3)
            .mintPosX = strData(4)
            .mintPosY = strData(5)
            .mintIndex = strData(6)
            .mintTabStop = strData(7)
            .mintHome = strData(8)
            .mintOrder = strData(9)
            .mintNoteFlag = strData(10)
            .mstrNoteContents = strData(11)
            .mintToTxtFlag = strData(12)
            .mlngInitFrom = strData(13)
            .mlngInitTo = strData(14)
            .mintNnsMaxByte = strData(15)
            .mintCopyFlag = strData(16)
            .mstrMemo1 = strData(17)
            .mstrMemo2 = strData(18)
        End With
    End Sub
#End Region

#Region "画面制御処理"
    '********************************************************************************
    '　ファンクション＆シフトキー制御処理                                  *
    '********************************************************************************
    Private Sub FrmMT0732_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Pressing Shift switches the function-key panel to display mode 2. KeyUp restores mode 1
        ' when Shift is released.
        If e.KeyCode = Keys.ShiftKey Then
            CntFP.cntsubFP_Disp(2)
        ElseIf e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F24 Then
            ' Maps F1..F24 onto 1..24. For example, F5 gives Keys.F5 - Keys.F1 + 1 = 5, since the
            ' Keys values for F1 to F24 are consecutive.
            CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
        ElseIf e.KeyCode = Keys.Home Then
            subタグ処理()
        End If
    End Sub

    Private Sub FrmMT0732_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.ShiftKey Then
            CntFP.cntsubFP_Disp(1)
        End If
        ' KeyUp is marked handled for every key, not only Shift.
        e.Handled = True
    End Sub

    '********************************************************************************
    '　検索処理                                  *
    '********************************************************************************
    Private Sub subSearch_Syori()
        ' A successful fetch calls subChangeState(1). A cancelled fetch resets mdecRec_Cnt to 0.
        If FncGet_Exec() = True Then
            subChangeState(1)
        Else
            mdecRec_Cnt = 0
        End If
    End Sub

    '********************************************************************************
    '　PDFファイル書き出し処理
    '********************************************************************************
    Private Function subPDFFile_Out() As Integer
        '
        gobjCommDB.mstrCSV_Write_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "ＰＤＦ書出し"
        ' The title and default file name remove both full-width and half-width spaces from
        ' gHeaderTitle. For example, a header 「在庫 一覧」 gives the file name 在庫一覧_ followed by
        ' gstrPGMID and .PDF.
        gobjCommDB.mstrCSV_Write_Path = gstrIniPDF_PATH
        gobjCommDB.mstrCSV_Write_Name = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & _
                                        "_" & gstrPGMID & "." & "PDF"
        gobjCommDB.mstrCSV_Write_Filter = "PDFファイル(*.pdf)|*.PDF"
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".PDF"
        '保存場所取得
        gobjCommDB.pfcCSV_Write_Main()
        ' The status left in mintCSV_Write_Status by pfcCSV_Write_Main becomes the return value.
        ' CntFP_cntFkey_Down goes on to produce the PDF only when it is 0.
        subPDFFile_Out = gobjCommDB.mintCSV_Write_Status

        ' Statuses 0, 1 and 2 each load a different message pair into the function panel, and any
        ' other value uses the last case. When FncGET_MSG returns False, the panel message is left
        ' unchanged before being redisplayed.
        Select Case subPDFFile_Out
            Case 0
                With gobjCommDB
                    If .FncGET_MSG(29, 29) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)
            Case 1
                With gobjCommDB
                    If .FncGET_MSG(21, 21) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)
            Case 2
                With gobjCommDB
                    If .FncGET_MSG(23, 23) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)
            Case Else
                With gobjCommDB
                    If .FncGET_MSG(20, 20) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)
        End Select
    End Function
#End Region

#Region "データ取得処理"
    '********************************************************************************
    '　メインデータテーブルインクリメント                                  *
    '********************************************************************************
    Private Function FncGet_Exec() As Boolean
        '
        FncGet_Exec = True
        '
        Dim intTENPO_STR As Integer
        Dim intTENPO_END As Integer
        Dim strOrder As String = " TENPO "
        Dim dtbWork As System.Data.DataTable
        Dim dtvSort As System.Data.DataView
        Dim drvWork As System.Data.DataRowView

        ' CInt throws if the From box is blank or not numeric. When gintIni処理店舗 is 99999 the To
        ' box gives the upper bound. Otherwise the range is the single store in From, e.g. From 12
        ' gives 12..12.
        intTENPO_STR = CInt(txt店舗From.Text)
        If gintIni処理店舗 = 99999 Then
            intTENPO_END = CInt(txt店舗To.Text)
        Else
            intTENPO_END = intTENPO_STR
        End If
        '処理メッセージ表示
        ' [処理中です・・・      ]
        With gobjCommDB
            If .FncGET_MSG(37, 37) = True Then
                CntFP.mcntFPstrMsg = .mstrMsg_1
            End If
        End With

        CntFP.cntsubFP_Disp(5)
        'プログレスバー表示
        CntFP.mcntFPintPbar(1) = 3
        'プログレスバー初期化
        CntFP.mcntFPintPbar(1) = 0
        ' Only the last assignment, 0, is in effect when cntsubFP_Disp(6) runs here. The stages
        ' that follow raise the bar to 1, 2 and 3.
        CntFP.cntsubFP_Disp(6)

        'メインデータ取得
        gdtbMain.Clear()
        ' gdtbMain is cleared and seeded with one row per in-range store before the dialog runs.
        ' Stores with no data therefore still appear with KOSU at its default of 0, which sub表示
        ' highlights.
        With gFrm集計明細
            'パラメータ初期化
            .subPara_new()
            'テンプレートに店舗コード名称をINSERT
            subtenpo_to_main(intTENPO_STR, intTENPO_END)
            'プログレスバー表示
            CntFP.mcntFPintPbar(1) = 1
            ' subPara_new is called again after seeding, so the dialog starts from fresh
            ' parameters before the settings below are applied.
            CntFP.cntsubFP_Disp(6)
            '該当日付のバラデータを取得
            .subPara_new()

            'データテーブル№
            .gintDataTableNo = 1
            'バラ区分
            .gintBaraType = 0
            '棚卸日付
            .gintTanaDate = 0

            '店舗
            If intTENPO_STR = 0 And intTENPO_END = 99999 Then
                'ワーク
            Else
                ' Parameter 3 of gPara基本 carries the store range. The full range 0..99999 leaves
                ' it unfiltered, and any narrower range turns the filter on with From/To bounds.
                .gPara基本(3).blnWhereFlag = True
                .gPara基本(3).lngFrom = intTENPO_STR
                .gPara基本(3).lngTo = intTENPO_END
            End If
            '基本のグループ処理なし
            .gPara基本(3).intGroup = 0

            '取得項目
            '商品マスタコード
            .gPara取得(41).blnGetFlag = True

            ' gintIni棚卸Type 1 selects retrieval item 32 and any other value selects item 31.
            ' Either item gets intTotal41 = 1 alongside item 41.
            If gintIni棚卸Type = 1 Then
                .gPara取得(32).blnGetFlag = True
                .gPara取得(32).intTotal41 = 1
            Else
                .gPara取得(31).blnGetFlag = True
                .gPara取得(31).intTotal41 = 1
            End If

            '明細の項目
            .gPara明細(1).blnGetFlag = True

            '条件範囲・集計項目選択へ
            .ShowDialog()
            '店舗毎の対象データをテンプレートへ格納
            If .gblnCancel = False Then
                'プログレスバー表示
                CntFP.mcntFPintPbar(1) = 2
                ' The merge runs only when the dialog was not cancelled. It passes Type 1, so
                ' store codes come from GTENPO and quantities are summed.
                CntFP.cntsubFP_Disp(6)
                'テンプレートへ格納
                subdtbData_To_dtbMain_Syori(1)
                'プログレスバー表示
                CntFP.mcntFPintPbar(1) = 3
                CntFP.cntsubFP_Disp(6)
            Else
                ' On cancel the function returns False, but the seeded store rows stay in gdtbMain
                ' and are still sorted below; only the final message differs.
                FncGet_Exec = False
            End If

        End With
        'メインをソート
        dtvSort = gdtbMain.DefaultView
        ' The rows are copied in TENPO order into a clone of gdtbMain, which keeps the same
        ' columns and primary key. The old table is cleared, and gdtbMain then refers to the
        ' sorted copy.
        dtbWork = gdtbMain.Clone
        dtvSort.Sort = strOrder
        For Each drvWork In dtvSort
            dtbWork.ImportRow(drvWork.Row)
        Next
        gdtbMain.Clear()
        gdtbMain = dtbWork
        '処理メッセージ消す
        CntFP.mcntFPstrMsg = ""
        CntFP.cntsubFP_Disp(5)
        '
        If FncGet_Exec = True Then
            ' Display and the 印刷, 即印刷 and PDF keys are enabled only when at least one row exists,
            ' and subFkey_Function is then called.
            If gdtbMain.Rows.Count > 0 Then
                sub表示()
                Fkey(F印刷) = True
                Fkey(F即印刷) = True
                Fkey(FＰＤＦ) = True
                subFkey_Function()
            Else
                With gobjCommDB
                    'データーが存在していません 
                    If .FncGET_MSG(15, 15) = True Then
                        MsgBox(.mstrMsg_1)
                    End If
                End With
            End If
        Else
            With gobjCommDB
                ' A cancelled dialog shows message 3 in a message box.
                If .FncGET_MSG(3, 3) = True Then
                    MsgBox(.mstrMsg_1)
                End If
            End With
        End If

    End Function

    ''' <summary>
    ''' Adds a TENPO/NAME row for each gdtbTenpo store whose CD falls in the inclusive range, in
    ''' gdtbTenpo's order, and KOSU takes its column default. Because TENPO is the primary key, a CD
    ''' that appears twice in gdtbTenpo makes Rows.Add throw.
    ''' </summary>
    Private Sub subtenpo_to_main(ByVal inttenpo_s As Integer, ByVal inttenpo_e As Integer)
        '
        Dim drGET As DataRow
        Dim drMain As DataRow
        Dim i As Integer
        Dim intENDcnt As Integer
        Dim int店舗コード As Integer
        ' With an empty store table, intENDcnt is -1 and the loop does not run.
        intENDcnt = gdtbTenpo.Rows.Count - 1
        For i = 0 To intENDcnt
            drGET = gdtbTenpo.Rows(i)
            int店舗コード = CInt(drGET("CD"))
            ' Both bounds are inclusive: with 10..20, codes 10 and 20 are both added.
            If int店舗コード >= inttenpo_s And int店舗コード <= inttenpo_e Then
                drMain = gdtbMain.NewRow

                drMain("TENPO") = int店舗コード
                drMain("NAME") = CStr(drGET("NM"))

                gdtbMain.Rows.Add(drMain)
            End If
        Next
    End Sub

#End Region

#Region "状態切替処理"
    '********************************************************************************
    '　状態切替処理                                  *
    '********************************************************************************
    Private Sub subChangeState(ByVal mode As Integer)
        '
    End Sub
#End Region

#Region "拡張No.263対応2011/02/25追加"

    '********************************************************************************
    '　担当者チェック処理
    '　　引数：[IN]blnCheck
    '********************************************************************************
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)
        '
        mblnERR_On = True
        '
        If mblnChk_Cancel = False Then  '中止が選択されてない時
            ' mblnERR_On is set on entry and cleared only in subTANTO_OK. Every path other than a
            ' successful check leaves it set, and F実行 refuses to search while it is set.
            Dim blnRtn As Boolean
            Dim strTANTO_CD As String
            Dim lngCD As Long
            '
            strTANTO_CD = CType(CntHP.mcntHP_NAME(8), String)
            '
            lngCD = CLng(strTANTO_CD)
            '
            gobjtanto.mintKAISYA = gintIni会社
            ' The staff code comes from header field 8, and CLng throws on a blank or non-numeric
            ' value. Company and code are set on gobjtanto before fncTANTO_Check is called.
            gobjtanto.mlngCD = lngCD

            blnRtn = gobjtanto.fncTANTO_Check()
            If blnRtn = True Then   '取得完了
                ' When blnCheck is False, the password step is skipped. When it is True, a
                ' password is asked for only if the stored mintPassWord is non-zero.
                If blnCheck = False Then   '特権キー
                    subTANTO_OK(lngCD)
                    '
                Else
                    If gobjtanto.mintPassWord = 0 Then  'パスワードなし
                        subTANTO_OK(lngCD)
                    Else '
                        'パスワードインプットボックス
                        gobjPassWord.ShowDialog()
                        ' The number entered in the password dialog is compared with the stored
                        ' one. On a mismatch, message 31 is shown and subHome_Key_Down(0) is
                        ' called.
                        If gobjtanto.mintPassWord = gobjPassWord.mintPassWord Then  'パスワードOK
                            subTANTO_OK(lngCD)
                        Else
                            With gobjCommDB
                                If .FncGET_MSG(31, 31) = True Then
                                    MsgBox(.mstrMsg_1)
                                End If
                            End With
                            mblnERR_On = True
                            subHome_Key_Down(0)
                        End If
                    End If
                End If
            Else
                With gobjCommDB
                    If .FncGET_MSG(87, 87) = True Then
                        ' When the lookup fails, the message is written into header field 9 rather
                        ' than shown in a message box.
                        CntHP.mcntHP_NAME(9) = .mstrMsg_1
                    End If
                End With
                mblnERR_On = True
                subHome_Key_Down(0)
            End If
        End If
        ' The header panel is redrawn on every path, including when mblnChk_Cancel skipped the
        ' check. The cancel flag is then reset, so it affects only one call.
        CntHP.mcntHP_Disp()
        '
        mblnChk_Cancel = False
        '
    End Sub

    ''' <summary>
    ''' Writes the code back without leading zeros (0042 entered becomes 42 via CLng and "#0") and
    ''' the staff name into fields 8 and 9. It stores code and level in the globals, clears
    ''' mblnERR_On so searching is allowed, then calls sub画面項目セット処理.
    ''' </summary>
    Private Sub subTANTO_OK(ByVal lngTANTO As Long)
        '
        CntHP.mcntHP_NAME(8) = Format(lngTANTO, "#0")
        CntHP.mcntHP_NAME(9) = gobjtanto.mstrTANTO_Name
        glngIni担当者 = lngTANTO     '担当者
        gintIni担当Level = gobjtanto.mintLevel
        mblnERR_On = False
        sub画面項目セット処理()
        '
    End Sub
#End Region

#Region "ラベル無理矢理クリック処理"

    Private Sub lblNAME_33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNAME_33.Click
        '
    End Sub
#End Region

#Region "集計データ取得処理"
    '********************************************************************
    '　メインデータテーブル定義処理														*
    '********************************************************************
    Private Sub subMainDataTable_Set()
        '
        Dim tblColumn() As System.Data.DataColumn

        'メインデータテーブルクリア
        gdtbMain.Clear()
        ' Defines gdtbMain's columns and key, and must run before subtenpo_to_main or
        ' subRowData_Syori use the table. Clear removes rows only, so a second call on the same
        ' table would throw when it re-adds TENPO.
        ReDim tblColumn(0)

        '店舗コード
        tblColumn(0) = gdtbMain.Columns.Add("TENPO", Type.GetType("System.Int32"))
        gdtbMain.Columns("TENPO").DefaultValue = 0

        ' The single-column key lets Rows.Find look rows up by store code, and a second row with
        ' the same TENPO throws on Add.
        gdtbMain.PrimaryKey = tblColumn

        '店舗名称
        gdtbMain.Columns.Add("NAME", Type.GetType("System.String"))
        gdtbMain.Columns("NAME").DefaultValue = ""

        '注文数
        gdtbMain.Columns.Add("KOSU", Type.GetType("System.Decimal"))
        ' KOSU defaults to 0, so seeded rows show 0 and can be added to.
        gdtbMain.Columns("KOSU").DefaultValue = 0
        '
    End Sub

    '********************************************************************
    '　メインテーブルデータ処理														*
    '********************************************************************
    Private Sub subdtbData_To_dtbMain_Syori(ByVal Type As Integer)
        'Type 0: 明細なし
        'Type 1: 明細あり

        Dim intI As Integer
        ' Both branches walk every row of gudtOutTable_1 and differ only in the type passed on;
        ' FncGet_Exec passes 1. Any other Type does nothing.
        Dim intMaxCnt As Integer        '行数

        With gFrm集計明細
            Select Case Type
                Case Is = 0
                    intMaxCnt = .gudtOutTable_1.Rows.Count
                    For intI = 0 To intMaxCnt - 1
                        subRowData_Syori(0, .gudtOutTable_1.Rows(intI))
                    Next
                Case Is = 1
                    intMaxCnt = .gudtOutTable_1.Rows.Count
                    For intI = 0 To intMaxCnt - 1
                        subRowData_Syori(1, .gudtOutTable_1.Rows(intI))
                    Next
            End Select
        End With
    End Sub

    '********************************************************************
    '　【明細処理】の行単位の処理													*
    '********************************************************************
    Private Sub subRowData_Syori(ByVal intType As Integer, ByVal dROW As DataRow)
        '
        Dim rowFind As DataRow
        ' Type 0 reads the store code from TENPO and Type 1 from GTENPO. The code is kept in
        ' mintTENPO because subMain_Insert reads it from there. An existing row is added to
        ' through subMain_Update, which adds TOT1_KOSU to KOSU (e.g. 5 plus 3 gives 8), so several
        ' detail rows for one store sum into one line.
        Dim pk(0) As Object

        If intType = 0 Then
            mintTENPO = CInt(dROW("TENPO"))
        Else
            mintTENPO = CInt(dROW("GTENPO"))
        End If
        pk(0) = mintTENPO
        rowFind = gdtbMain.Rows.Find(pk)
        If rowFind Is Nothing Then
            Call subMain_Insert(intType, dROW)
        Else
            Call subMain_Update(intType, rowFind, dROW)
        End If
    End Sub

    '********************************************************************
    '　分類メインテーブル項目セット処理														*
    '********************************************************************
    Private Sub subMain_Insert(ByVal intType As Integer, ByVal dRow As DataRow)
        '
        Dim rowINS As DataRow

        ' Reached only for store codes not already in gdtbMain, with the name taken from
        ' fncTenpo_Nm_Get. For Type 1 the quantity is added to the new row's default KOSU of 0
        ' before the row is added.
        rowINS = gdtbMain.NewRow()

        rowINS("TENPO") = mintTENPO
        rowINS("NAME") = fncTenpo_Nm_Get(mintTENPO)
        If intType = 1 Then Call subMain_Update(intType, rowINS, dRow)
        gdtbMain.Rows.Add(rowINS)

    End Sub

    '********************************************************************
    '　分類メインテーブルの項目UPdate													*
    '********************************************************************
    Private Sub subMain_Update(ByVal intType As Integer, ByVal rowFind As DataRow, ByVal dRow As DataRow)
        '
        rowFind("KOSU") = CType(rowFind("KOSU"), Decimal) + CType(dRow("TOT1_KOSU"), Decimal)

    End Sub
#End Region

#Region "テキスト表示処理"
    '********************************************************************************
    '　テキスト表示処理                                  *
    '********************************************************************************
    '
    Private Sub sub表示()

        ' All 45 slots (indices 1 to 45 of mtxtTenpo, mtxtKOSU and mlblNAME) are first hidden and
        ' reset to read-only and default colours. Then one slot is filled per gdtbMain row, in
        ' sorted order.
        Dim intFOR_CNT As Integer
        Dim intCNT As Integer
        Dim intENDコード As Integer
        Dim drMain As DataRow
        Dim int個数 As Integer

        'テキスト初期化
        intENDコード = gdtbMain.Rows.Count - 1
        For intCNT = 1 To 45
            mtxtTenpo(intCNT).Visible = False
            mtxtKOSU(intCNT).Visible = False
            mlblNAME(intCNT).Visible = False

            'ロックの初期化
            mtxtTenpo(intCNT).ReadOnly = True
            mtxtKOSU(intCNT).ReadOnly = True

            'バックカラーの初期化
            mtxtTenpo(intCNT).BackColor = Color.White
            mtxtKOSU(intCNT).BackColor = Color.White
            'フォアカラーの初期化
            mlblNAME(intCNT).ForeColor = Color.Black

        Next

        'テキスト表示
        If intENDコード > 44 Then
            ' More than 45 rows brings up a warning, and only rows 0 to 44 are shown. For example,
            ' 50 rows give intENDコード 49, which is clamped to 44.
            MsgBox("表示店舗は最高４５店舗です。それ以上は表示できません。")
            intENDコード = 44
        End If
        '
        For intFOR_CNT = 0 To intENDコード
            drMain = gdtbMain.Rows(intFOR_CNT)
            ' Row indices start at 0, while the control arrays start at 1.
            intCNT = intFOR_CNT + 1
            mtxtTenpo(intCNT).Visible = True
            mtxtKOSU(intCNT).Visible = True
            mlblNAME(intCNT).Visible = True

            mtxtTenpo(intCNT).Text = Format(CInt(drMain("TENPO")), "#0")
            mlblNAME(intCNT).Text = CType(drMain("NAME"), String)
            ' CInt converts the Decimal KOSU, rounding .5 to the nearest even number and throwing
            ' outside the Integer range. A quantity of 0 turns the box pink and the name red.
            int個数 = CInt(drMain("KOSU"))
            If int個数 = 0 Then
                mtxtKOSU(intCNT).BackColor = Color.LightPink
                mlblNAME(intCNT).ForeColor = Color.Red
            End If
            ' "#,##0" groups thousands, e.g. 12345 shows as 12,345.
            mtxtKOSU(intCNT).Text = Format(int個数, "#,##0")

        Next

    End Sub
#End Region

#Region "ファンクション処理"
    ''' <summary>
    ''' When e is False (the release case noted below), the cancel and button flags are reset and
    ''' the exit checks on both store boxes are turned back on. When e is True for 終了, 中止 or 担当 and
    ''' store entry is a range (99999), the exit check is suspended on the focused store box (Tag 5
    ''' for From, 6 for To). mblnChk_Cancel is also set if an error is pending and no button is
    ''' active.
    ''' </summary>
    Private Sub CntFP_cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer) Handles CntFP.cntFkey_Mouse
        '
        Select Case e
            Case False '離れたとき
                mblnChk_Cancel = False
                mblnFButton_On = False
                '
                txt店舗From.NnsExitCheck = True
                txt店舗To.NnsExitCheck = True
            Case True '
                Select Case intI
                    Case Is = F終了, Is = F中止, Is = F担当
                        If gintIni処理店舗 = 99999 Then
                            Select Case CInt(Me.ActiveControl.Tag)
                                Case Is = 5
                                    txt店舗From.NnsExitCheck = False
                                Case Is = 6
                                    txt店舗To.NnsExitCheck = False
                            End Select
                        End If
                        If mblnERR_On = True And mblnFButton_On = False Then
                            mblnChk_Cancel = True
                        End If
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' A new mFrmRptPrint is created on each key press, but only 印刷, 即印刷 and a successful PDF show
    ''' it. The panel's progress bar and message are cleared before the key is handled.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        '
        Dim frmPRINT As mFrmRptPrint = New mFrmRptPrint
        '
        gcntFP = CntFP
        'プログレスバー初期化
        CntFP.mcntFPintPbar(1) = 0
        CntFP.cntsubFP_Disp(6)
        CntFP.mcntFPstrMsg = ""
        CntFP.cntsubFP_Disp(5)
        '
        Select Case e

            Case Is = F終了
                Me.Close()
            Case Is = F中止
                Call sub画面初期化()
            Case Is = F印刷
                subScreenImage_Get()
                ' gintPrintType passes the mode to the print form: 1 for 印刷, 2 for 即印刷, 3 for PDF.
                ' The screen image is captured before the dialog opens, while this form is still
                ' the active window.
                gintPrintType = 1
                frmPRINT.ShowDialog()
                frmPRINT.Dispose()
                frmPRINT = Nothing
            Case Is = F即印刷
                'データ印刷中です・・・      
                With gobjCommDB
                    If .FncGET_MSG(24, 24) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)
                ' Refresh repaints the panel message at once, before the modal print dialog
                ' blocks.
                Me.CntFP.Refresh()
                subScreenImage_Get()
                gintPrintType = 2
                frmPRINT.ShowDialog()
                frmPRINT.Dispose()
                frmPRINT = Nothing
                '
                'データ印刷に成功ました 
                With gobjCommDB
                    If .FncGET_MSG(25, 25) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(5)
                Me.CntFP.Refresh()
            Case Is = FＰＤＦ
                ' Output runs only when the save status is 0. For any other status, subPDFFile_Out
                ' has already set its message, and the display call below shows it again.
                If subPDFFile_Out() = 0 Then
                    'PDF書出し中です・・・      
                    With gobjCommDB
                        If .FncGET_MSG(28, 28) = True Then
                            CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                    End With
                    CntFP.cntsubFP_Disp(5)
                    Me.CntFP.Refresh()
                    subScreenImage_Get()
                    gintPrintType = 3
                    frmPRINT.ShowDialog()
                    frmPRINT.Dispose()
                    frmPRINT = Nothing
                    With gobjCommDB
                        If .FncGET_MSG(29, 29) = True Then
                            CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                    End With
                End If
                CntFP.cntsubFP_Disp(5)
                Me.CntFP.Refresh()
            Case Is = F実行
                'サーチボタン
                If mblnERR_On = True Then
                    '検索できません 
                    With gobjCommDB
                        ' Search is refused while mblnERR_On is set, which lasts until subTANTO_OK
                        ' succeeds.
                        If .FncGET_MSG(17, 17) = True Then
                            CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                    End With
                    CntFP.cntsubFP_Disp(5)
                Else
                    '検索処理
                    subSearch_Syori()
                End If
            Case Is = F担当
                ' mblnChk_Cancel set here is read by subTANTO_Get, which then skips the staff
                ' lookup and resets the flag.
                mblnChk_Cancel = True
                subHome_Key_Down(0)

            Case Is = F設定
                'ファンクションキーマニュアルを表示
                Dim frmFKey設定 As FrmMT0732_設定
                frmFKey設定 = New FrmMT0732_設定
                frmFKey設定.Enabled = True
                frmFKey設定.ShowDialog()
                ' After the settings form closes, the panel returns to display mode 1.
                frmFKey設定 = Nothing
                CntFP.cntsubFP_Disp(1)
        End Select
        ' e is passed ByVal, so this changes only the local copy.
        e = 0

    End Sub
#End Region

    ''' <summary>
    ''' Sends Alt+PrintScreen and waits, then reads the bitmap from the clipboard, so the active
    ''' window's image replaces what the clipboard held. If no bitmap is present, nothing is saved.
    ''' </summary>
    Private Sub subScreenImage_Get()
        '
        Dim iData As IDataObject
        Dim bmap As Bitmap
        '
        SendKeys.SendWait("%{PRTSC}")
        iData = Clipboard.GetDataObject
        '
        If iData.GetDataPresent(DataFormats.Bitmap) Then
            bmap = CType(iData.GetData(DataFormats.Bitmap), Bitmap)
            ' With gintSYS_TYPE 0 the file is ScreenImage.bmp relative to the current directory.
            ' Otherwise it goes under LOCALUSER\ and the user ID, which must already exist for
            ' Save to succeed.
            If gobjCommDB.gintSYS_TYPE = 0 Then
                bmap.Save("ScreenImage.bmp", System.Drawing.Imaging.ImageFormat.Bmp)
            Else
                bmap.Save("LOCALUSER\" & gobjCommDB.gstrUSER_ID & "\ScreenImage.bmp", System.Drawing.Imaging.ImageFormat.Bmp)
            End If
            ' Dispose frees the bitmap's resources once the file has been written.
            bmap.Dispose()
        End If

    End Sub

End Class
