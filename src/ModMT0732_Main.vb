'====================================================================
' MT0732 棚卸状況表　共通変数と起動処理
'　端末設定（INI\MT0732.ini）を読み、共通オブジェクトを作って画面を起動する。
'====================================================================
Public Module ModMT0732_Main

#Region "構造体定義"
    '/// <summary>画面項目定義（XML 画面定義の各項目）</summary>
    Public Structure udt項目Data
        ''' <summary>
        ''' sub各項目定義変換処理 fills these fields from strData(1) to strData(18) in declaration order. The
        ''' numeric fields rely on implicit string conversion, so a non-numeric element fails.
        ''' </summary>
        Public mstrName As String           '項目名
        Public mintFlag As Integer          '1:表示
        Public mintKey As Integer
        Public mintPosX As Integer          '表示位置
        Public mintPosY As Integer
        Public mintIndex As Integer         'TabIndex
        Public mintTabStop As Integer
        Public mintHome As Integer          'Home キーで開くマスター
        Public mintOrder As Integer
        Public mintNoteFlag As Integer      '1:注記表示
        Public mstrNoteContents As String
        Public mintToTxtFlag As Integer     '1:From～To
        Public mlngInitFrom As Long         '初期値
        Public mlngInitTo As Long
        Public mintNnsMaxByte As Integer    '入力桁数
        Public mintCopyFlag As Integer      '1:From を To へコピー
        Public mstrMemo1 As String          'タイトル項目ではヘッダータイトル
        Public mstrMemo2 As String
    End Structure

    '/// <summary>帳票ヘッダー項目定義</summary>
    Public Structure udt帳票ヘッダー項目Data
        ''' <summary>
        ''' sub帳票ヘッダー項目定義変換処理 fills mstrHeaderNm1 to mstrHeaderNm30 from strData(1) to strData(30).
        ''' </summary>
        Public mstrHeaderNm1, mstrHeaderNm2, mstrHeaderNm3, mstrHeaderNm4, mstrHeaderNm5 As String
        Public mstrHeaderNm6, mstrHeaderNm7, mstrHeaderNm8, mstrHeaderNm9, mstrHeaderNm10 As String
        Public mstrHeaderNm11, mstrHeaderNm12, mstrHeaderNm13, mstrHeaderNm14, mstrHeaderNm15 As String
        Public mstrHeaderNm16, mstrHeaderNm17, mstrHeaderNm18, mstrHeaderNm19, mstrHeaderNm20 As String
        Public mstrHeaderNm21, mstrHeaderNm22, mstrHeaderNm23, mstrHeaderNm24, mstrHeaderNm25 As String
        Public mstrHeaderNm26, mstrHeaderNm27, mstrHeaderNm28, mstrHeaderNm29, mstrHeaderNm30 As String
    End Structure

    '/// <summary>ラジオボタン項目定義</summary>
    Public Structure udtラジオボタン項目Data
        ''' <summary>
        ''' subラジオボタン定義変換処理 fills these from strData(1) to strData(18). Each button has a flag, a
        ''' sum name and a button name, followed by the group box location and size.
        ''' </summary>
        Public mintFlag As Integer
        Public mstrGbxNm As String
        Public mintRbnFlag1, mintRbnFlag2, mintRbnFlag3, mintRbnFlag4 As Integer
        Public mstrSumNm1, mstrSumNm2, mstrSumNm3, mstrSumNm4 As String
        Public mstrRbnNm1, mstrRbnNm2, mstrRbnNm3, mstrRbnNm4 As String
        Public mintLocationX, mintLocationY, mintSizeWidth, mintSizeHeight As Integer
    End Structure

    '/// <summary>検索条件（項目毎の範囲）</summary>
    Public Structure udtPara基本明細
        Public blnWhereFlag As Boolean
        Public lngFrom As Long
        Public lngTo As Long
    End Structure
#End Region

#Region "共通変数"
    ''' <summary>
    ''' This ID also ends the PDF file name in subPDFFile_Out.
    ''' </summary>
    Public gstrPGMID As String = "MT0732"          'プログラムID
    Public gstrName As String = "棚卸状況表"        'プログラム名
    Public gstrVER As String = ""                  'バージョン
    Public gHeaderTitle As String = ""             'ヘッダータイトル（XML 画面定義）
    Public gstrAPL_PATH As String = ""             '実行フォルダ
    Public gstrIniPDF_PATH As String = ""          'PDF 書出しフォルダ
    Public gstrPrinterNm As String = ""            'プリンター名（XML 画面定義）

    '-- 端末設定 --
    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gintIni端末 As Integer
    Public glngIni担当者 As Long
    Public gintIni担当Level As Integer
    ''' <summary>
    ''' FncGet_Exec uses this value to choose between a From to To range and a single store.
    ''' CntFP_cntFkey_Mouse uses it to decide whether a store box's exit check may be turned off.
    ''' </summary>
    Public gintIni処理店舗 As Integer               '99999:全店舗 それ以外:その店舗のみ
    Public gintIni棚卸Type As Integer               '1:項目32 それ以外:項目31

    '-- ファンクションキー色 --
    Public gcolB表示 As Color = Color.LightSkyBlue
    Public gcolF表示 As Color = Color.Black
    Public gcolB即印字 As Color = Color.LightGreen
    Public gcolF即印字 As Color = Color.Black
    Public gcolBＰＤＦ As Color = Color.Khaki
    Public gcolFＰＤＦ As Color = Color.Black
    Public gcolBＣＳＶ As Color = Color.Plum
    Public gcolFＣＳＶ As Color = Color.Black

    Public gintPrintType As Integer                 '1:プレビュー 2:印刷 3:PDF
    ''' <summary>
    ''' This stays Nothing until the first function key reaches CntFP_cntFkey_Down, which assigns
    ''' the main form's panel before anything can open FrmMT0732_設定.
    ''' </summary>
    Public gcntFP As cntFkeyPanel.cntFkeyPanel      'ファンクションキーパネル（キーマニュアル用）

    Public gdtbTenpo As DataTable                   '店舗（CD, NM）
    ''' <summary>
    ''' Each search replaces this with a new sorted table, so code should read the variable again
    ''' rather than keep an older table reference.
    ''' </summary>
    Public gdtbMain As DataTable                    'メイン（TENPO, NAME, KOSU）

    ''' <summary>
    ''' An upper bound of 60 gives 61 entries, 0 to 60. gudt帳票ヘッダー項目Data(1) likewise has 0 and 1,
    ''' and its header conversion writes only entry 1.
    ''' </summary>
    Public gudt項目Data(60) As udt項目Data
    Public gudt帳票ヘッダー項目Data(1) As udt帳票ヘッダー項目Data
    Public gudtラジオボタン項目Data(2) As udtラジオボタン項目Data
    Public gPara基本明細(60) As udtPara基本明細

    '-- 共通オブジェクト --
    Public gobjCommDB As cls共通処理.clsCommDB
    Public gobjtanto As cls共通処理.clsTANTO
    Public gobjPassWord As cls共通処理.frmPassWord
    Public gFrmMs_Get As frmMASTER_GET.mfrmMASTER_GET
    Public gFrm集計明細 As cls共通処理.frm集計明細
#End Region

#Region "起動処理"
    Public Sub Main()
        ' The trailing backslash lets the INI path be appended directly, for example <folder>\
        ' plus "INI\MT0732.ini".
        gstrAPL_PATH = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location) & "\"

        '端末設定読込
        For Each strLine As String In IO.File.ReadAllLines(gstrAPL_PATH & "INI\MT0732.ini")
            ' A limit of 2 keeps any further "=" in the value, so "PDF_PATH=a=b" stores "a=b".
            ' Lines without "=" are skipped, unknown keys are ignored and a repeated key keeps its
            ' last value. A missing file or a non-numeric value for a numeric key stops startup
            ' with an exception.
            Dim strItem() As String = Split(strLine, "=", 2)
            If strItem.Length < 2 Then Continue For
            Select Case Trim(strItem(0))
                Case "会社" : gintIni会社 = CInt(strItem(1))
                Case "店舗" : gintIni店舗 = CInt(strItem(1))
                Case "端末" : gintIni端末 = CInt(strItem(1))
                Case "担当者" : glngIni担当者 = CLng(strItem(1))
                Case "処理店舗" : gintIni処理店舗 = CInt(strItem(1))
                Case "棚卸Type" : gintIni棚卸Type = CInt(strItem(1))
                Case "PDF_PATH" : gstrIniPDF_PATH = Trim(strItem(1))
            End Select
        Next

        '共通オブジェクト
        gdtbTenpo = New DataTable
        ' Both tables start with no columns. gdtbMain gets TENPO, NAME and KOSU from
        ' subMainDataTable_Set in the main form.
        gdtbMain = New DataTable
        gobjCommDB = New cls共通処理.clsCommDB
        gobjtanto = New cls共通処理.clsTANTO
        gobjPassWord = New cls共通処理.frmPassWord
        gFrmMs_Get = New frmMASTER_GET.mfrmMASTER_GET
        gFrm集計明細 = New cls共通処理.frm集計明細

        Dim frmMain As New mFrmMT0732
        'Mono の既定フォントは設計時（6 x 12）より大きく測られ、画面全体が拡大されるので設計の大きさに戻す
        frmMain.Scale(New SizeF(6.0! / frmMain.CurrentAutoScaleDimensions.Width, 12.0! / frmMain.CurrentAutoScaleDimensions.Height))
        ' FormClosed fires before the form is disposed, so the widths are restored in time.
        AddHandler frmMain.FormClosed, AddressOf subComboBox_幅戻し
        AddHandler frmMain.cbo店舗From.KeyDown, AddressOf subComboBox_KeyDown
        AddHandler frmMain.cbo店舗To.KeyDown, AddressOf subComboBox_KeyDown
        Application.Run(frmMain)
    End Sub

    '********************************************************************
    '　Mono の ComboBox は幅 20 のまま破棄すると、一度フォーカスを受けた内部の
    '　入力欄が止まらなくなり終了できない。閉じたら幅を戻してから破棄させる。
    '********************************************************************
    Private Sub subComboBox_幅戻し(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        ' The handler is attached only to mFrmMT0732, so the cast holds.
        With DirectCast(sender, mFrmMT0732)
            .cbo店舗From.Width = 200
            .cbo店舗To.Width = 200
        End With
    End Sub

    '********************************************************************
    '　Mono の ComboBox はフォームが処理したキーを内部の入力欄へも渡し、フォームの
    '　KeyPreview が二度走る。ファンクションキーと Home は処理済みにして一度にする。
    '********************************************************************
    Private Sub subComboBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        ' F1 to F24 are consecutive key codes, so one range test covers them all. Other keys still
        ' reach the inner box.
        If (e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F24) Or e.KeyCode = Keys.Home Then e.Handled = True
    End Sub
#End Region

End Module
