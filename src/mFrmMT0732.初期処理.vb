' Prepares the form when it loads and when it first shows. On load it reads a screen-definition
' XML file in Shift_JIS and deserializes it, then turns each comma-separated definition into item
' data, radio-button settings and a printer name. If that read fails, it shows a stored message
' and closes the form. On first show it sets up the header and function-key panels and snapshots
' the key flags into Fkey, which subFkey_Function later writes back. It then maps the numbered
' text boxes and labels into arrays, initializes the screen and asks for a staff number. A Leave
' handler keeps the active control in mconCONTROL for use by other code.
Imports System.IO
Imports System.Data.OracleClient
Imports Microsoft.VisualBasic
Imports MT0732.ModMT0732_Main       '####変更要
Imports cls共通処理.mdl_CSV


Partial Public Class mFrmMT0732
    Inherits System.Windows.Forms.Form

    '''=========================================================================
    ''' <summary>
    ''' フォーム生成処理
    ''' </summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Private Sub mFrmMT0732_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        '****************************************************************
        'タイトル
        '****************************************************************
        gstrVER = "Ver " & Me.ProductVersion

        '画面定義XML（Read）
        subXml_画面定義_Read()

        '店舗名取得
        subGetTenpoNM()

        '画面項目セット
        sub画面項目セット処理()

        '-----------------------------------------------
        'コンボボックスデータ設定
        '-----------------------------------------------
        Call subコンボボックスデータ設定()

    End Sub

    '''=========================================================================
    '''<summary>フォームの最初の表示のときに発生するイベント</summary>
    Private Sub FrmMT0732_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The title bar shows the program ID followed by the header title with full-width and
        ' half-width spaces removed, so a title of "在庫 管理" becomes "在庫管理".
        Me.Text = gstrPGMID & Replace(Replace(gHeaderTitle, "　", ""), " ", "")
        '****************************************************************
        'ヘッダ部初期化
        '****************************************************************
        CntHP.mcntHP_Init()
        ' Both panels are initialized before any of their names, flags or colours are assigned,
        ' and the settings below take effect when mcntHP_Disp and cntsubFP_Disp are called.
        CntFP.mcntFP_Init()

        '####変更要 プロジェクト毎に修正する。
        'ヘッダー用項目設定() 
        CntHP.mcntHP_NAME(0) = gHeaderTitle ' "在庫管理: 商品動態一覧"
        CntHP.mcntHP_NAME(1) = gstrName
        CntHP.mcntHP_NAME(2) = gstrVER
        CntHP.mcntHP_NAME(3) = "店舗番号:"
        ' The "####0" pattern prints the integer with no padding and at least one digit, so a
        ' store number of 7 shows as "7" and 0 shows as "0". The terminal and staff values below
        ' use the same pattern.
        CntHP.mcntHP_NAME(4) = Format(gintIni店舗, "####0")
        CntHP.mcntHP_NAME(5) = "端末番号:"
        CntHP.mcntHP_NAME(6) = Format(gintIni端末, "####0")
        CntHP.mcntHP_NAME(7) = "担当者:"
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "####0")
        CntHP.mcntHP_Disp()

        'ファンクションキーの設定
        CntFP.mcntFPintF_FUNC(0) = True
        ' At start, F1 (exit), F3 (cancel) and F12 (run) are enabled. F5 to F8 are disabled, and
        ' their colours come from shared global colour settings rather than fixed colours.
        CntFP.mcntFPintF_FUNC(1) = True    'F1
        CntFP.mcntFPstrL_NAME(1) = "F1"
        CntFP.mcntFPstrB_NAME(1) = "終了"
        CntFP.mcntFPcolBColor(1) = System.Drawing.Color.LightCoral
        CntFP.mcntFPcolFColor(1) = System.Drawing.Color.Black
        CntFP.mcntFPintF_FUNC(3) = True   'F3
        CntFP.mcntFPstrL_NAME(3) = "F3"
        CntFP.mcntFPstrB_NAME(3) = "中止"
        CntFP.mcntFPcolBColor(3) = System.Drawing.Color.LightPink
        CntFP.mcntFPcolFColor(3) = System.Drawing.Color.Red
        CntFP.mcntFPintF_FUNC(5) = False    'F5
        CntFP.mcntFPstrL_NAME(5) = "F5"
        CntFP.mcntFPstrB_NAME(5) = "表示"
        CntFP.mcntFPcolBColor(5) = gcolB表示
        CntFP.mcntFPcolFColor(5) = gcolF表示
        CntFP.mcntFPintF_FUNC(6) = False   'F6
        CntFP.mcntFPstrL_NAME(6) = "F6"
        CntFP.mcntFPstrB_NAME(6) = "即印字"
        CntFP.mcntFPcolBColor(6) = gcolB即印字
        CntFP.mcntFPcolFColor(6) = gcolF即印字
        CntFP.mcntFPintF_FUNC(7) = False   'F7
        CntFP.mcntFPstrL_NAME(7) = "F7"
        CntFP.mcntFPstrB_NAME(7) = "ＰＤＦ"
        CntFP.mcntFPcolBColor(7) = gcolBＰＤＦ
        CntFP.mcntFPcolFColor(7) = gcolFＰＤＦ
        CntFP.mcntFPintF_FUNC(8) = False   'F8
        CntFP.mcntFPstrL_NAME(8) = "F8"
        CntFP.mcntFPstrB_NAME(8) = "ＣＳＶ"
        CntFP.mcntFPcolBColor(8) = gcolBＣＳＶ
        CntFP.mcntFPcolFColor(8) = gcolFＣＳＶ
        CntFP.mcntFPintF_FUNC(12) = True  'F12
        CntFP.mcntFPstrL_NAME(12) = "F12"
        CntFP.mcntFPstrB_NAME(12) = "実行"
        CntFP.mcntFPcolBColor(12) = Color.White
        CntFP.mcntFPcolFColor(12) = Color.Black
        CntFP.mcntFPintF_FUNC(13) = False   'F1
        CntFP.mcntFPstrL_NAME(13) = "F1 "
        CntFP.mcntFPstrB_NAME(13) = "担当者"
        CntFP.mcntFPcolBColor(13) = Color.LightGray
        CntFP.mcntFPcolFColor(13) = Color.Black

        ' Slots 13 and 17 reuse the F1 and F5 captions with a trailing space and start disabled.
        ' Both lie within the Fkey loop below, which covers keys 1 to 24.
        CntFP.mcntFPintF_FUNC(17) = False
        CntFP.mcntFPstrL_NAME(17) = "F5 "
        CntFP.mcntFPstrB_NAME(17) = "設定"
        CntFP.mcntFPcolBColor(17) = Color.LightGray
        CntFP.mcntFPcolFColor(17) = Color.Black

        ' Snapshots the enabled flags of keys 1 to 24 into Fkey so that subFkey_Function can put
        ' them back later. The snapshot is taken here, so F5 to F8 are recorded as disabled.
        For intI As Integer = 1 To 24
            Fkey(intI) = CntFP.mcntFPintF_FUNC(intI)
        Next

        ' Redraws the key panel once all the flags, captions and colours above are in place.
        CntFP.cntsubFP_Disp(1)

        ' Runs after the key panel is drawn and before subTxt_Lbl_Set fills the control arrays and
        ' sub画面初期化 resets the screen.
        subMainDataTable_Set()

        'TextBox  Label Set
        subTxt_Lbl_Set()

        '画面項目初期化
        sub画面初期化()

        ' The cancel flag is cleared before the staff prompt so that the prompt starts with no
        ' pending cancel.
        mblnChk_Cancel = False

        ' The staff number is requested once, then written into header slot 8 with the "#0"
        ' pattern, so 25 becomes "25". The loop condition reads slot 8 back as a Long and calls
        ' subTANTO_Get(False) again while that value is zero or negative.
        subTANTO_Get(False)
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "#0")
        While CLng(CntHP.mcntHP_NAME(8)) <= 0
            subTANTO_Get(False)
        End While
        ' Redisplays the header so that slot 8 shows the value written after the prompt, in place
        ' of the "####0" value set earlier.
        CntHP.mcntHP_Disp()

    End Sub


    ''' <summary>
    ''' Slot n of mtxtTenpo, mtxtKOSU and mlblNAME holds the controls with suffix n, for n from 1 to
    ''' 45.
    ''' </summary>
    Private Sub subTxt_Lbl_Set()

        '1画面TextBox
        mtxtTenpo(1) = txtTENPO_01
        ' Filling starts at index 1, and index 0 of each array is not assigned in this method.
        mtxtTenpo(2) = txtTENPO_02
        mtxtTenpo(3) = txtTENPO_03
        mtxtTenpo(4) = txtTENPO_04
        mtxtTenpo(5) = txtTENPO_05
        mtxtTenpo(6) = txtTENPO_06
        mtxtTenpo(7) = txtTENPO_07
        mtxtTenpo(8) = txtTENPO_08
        mtxtTenpo(9) = txtTENPO_09

        mtxtTenpo(10) = txtTENPO_10
        mtxtTenpo(11) = txtTENPO_11
        mtxtTenpo(12) = txtTENPO_12
        mtxtTenpo(13) = txtTENPO_13
        mtxtTenpo(14) = txtTENPO_14
        mtxtTenpo(15) = txtTENPO_15
        mtxtTenpo(16) = txtTENPO_16
        mtxtTenpo(17) = txtTENPO_17
        mtxtTenpo(18) = txtTENPO_18
        mtxtTenpo(19) = txtTENPO_19

        mtxtTenpo(20) = txtTENPO_20
        mtxtTenpo(21) = txtTENPO_21
        mtxtTenpo(22) = txtTENPO_22
        mtxtTenpo(23) = txtTENPO_23
        mtxtTenpo(24) = txtTENPO_24
        mtxtTenpo(25) = txtTENPO_25
        mtxtTenpo(26) = txtTENPO_26
        mtxtTenpo(27) = txtTENPO_27
        mtxtTenpo(28) = txtTENPO_28
        mtxtTenpo(29) = txtTENPO_29

        mtxtTenpo(30) = txtTENPO_30
        mtxtTenpo(31) = txtTENPO_31
        mtxtTenpo(32) = txtTENPO_32
        mtxtTenpo(33) = txtTENPO_33
        mtxtTenpo(34) = txtTENPO_34
        mtxtTenpo(35) = txtTENPO_35
        mtxtTenpo(36) = txtTENPO_36
        mtxtTenpo(37) = txtTENPO_37
        mtxtTenpo(38) = txtTENPO_38
        mtxtTenpo(39) = txtTENPO_39

        mtxtTenpo(40) = txtTENPO_40
        mtxtTenpo(41) = txtTENPO_41
        mtxtTenpo(42) = txtTENPO_42
        mtxtTenpo(43) = txtTENPO_43
        mtxtTenpo(44) = txtTENPO_44
        mtxtTenpo(45) = txtTENPO_45

        '2画面TextBox
        mtxtKOSU(1) = txtKOSU_01
        mtxtKOSU(2) = txtKOSU_02
        mtxtKOSU(3) = txtKOSU_03
        mtxtKOSU(4) = txtKOSU_04
        mtxtKOSU(5) = txtKOSU_05
        mtxtKOSU(6) = txtKOSU_06
        mtxtKOSU(7) = txtKOSU_07
        mtxtKOSU(8) = txtKOSU_08
        mtxtKOSU(9) = txtKOSU_09

        mtxtKOSU(10) = txtKOSU_10
        mtxtKOSU(11) = txtKOSU_11
        mtxtKOSU(12) = txtKOSU_12
        mtxtKOSU(13) = txtKOSU_13
        mtxtKOSU(14) = txtKOSU_14
        mtxtKOSU(15) = txtKOSU_15
        mtxtKOSU(16) = txtKOSU_16
        mtxtKOSU(17) = txtKOSU_17
        mtxtKOSU(18) = txtKOSU_18
        mtxtKOSU(19) = txtKOSU_19

        mtxtKOSU(20) = txtKOSU_20
        mtxtKOSU(21) = txtKOSU_21
        mtxtKOSU(22) = txtKOSU_22
        mtxtKOSU(23) = txtKOSU_23
        mtxtKOSU(24) = txtKOSU_24
        mtxtKOSU(25) = txtKOSU_25
        mtxtKOSU(26) = txtKOSU_26
        mtxtKOSU(27) = txtKOSU_27
        mtxtKOSU(28) = txtKOSU_28
        mtxtKOSU(29) = txtKOSU_29

        mtxtKOSU(30) = txtKOSU_30
        mtxtKOSU(31) = txtKOSU_31
        mtxtKOSU(32) = txtKOSU_32
        mtxtKOSU(33) = txtKOSU_33
        mtxtKOSU(34) = txtKOSU_34
        mtxtKOSU(35) = txtKOSU_35
        mtxtKOSU(36) = txtKOSU_36
        mtxtKOSU(37) = txtKOSU_37
        mtxtKOSU(38) = txtKOSU_38
        mtxtKOSU(39) = txtKOSU_39

        mtxtKOSU(40) = txtKOSU_40
        mtxtKOSU(41) = txtKOSU_41
        mtxtKOSU(42) = txtKOSU_42
        mtxtKOSU(43) = txtKOSU_43
        mtxtKOSU(44) = txtKOSU_44
        mtxtKOSU(45) = txtKOSU_45

        '1画面Label
        mlblNAME(1) = lblNAME_01
        mlblNAME(2) = lblNAME_02
        mlblNAME(3) = lblNAME_03
        mlblNAME(4) = lblNAME_04
        mlblNAME(5) = lblNAME_05
        mlblNAME(6) = lblNAME_06
        mlblNAME(7) = lblNAME_07
        mlblNAME(8) = lblNAME_08
        mlblNAME(9) = lblNAME_09

        mlblNAME(10) = lblNAME_10
        mlblNAME(11) = lblNAME_11
        mlblNAME(12) = lblNAME_12
        mlblNAME(13) = lblNAME_13
        mlblNAME(14) = lblNAME_14
        mlblNAME(15) = lblNAME_15
        mlblNAME(16) = lblNAME_16
        mlblNAME(17) = lblNAME_17
        mlblNAME(18) = lblNAME_18
        mlblNAME(19) = lblNAME_19

        mlblNAME(20) = lblNAME_20
        mlblNAME(21) = lblNAME_21
        mlblNAME(22) = lblNAME_22
        mlblNAME(23) = lblNAME_23
        mlblNAME(24) = lblNAME_24
        mlblNAME(25) = lblNAME_25
        mlblNAME(26) = lblNAME_26
        mlblNAME(27) = lblNAME_27
        mlblNAME(28) = lblNAME_28
        mlblNAME(29) = lblNAME_29

        mlblNAME(30) = lblNAME_30
        mlblNAME(31) = lblNAME_31
        mlblNAME(32) = lblNAME_32
        mlblNAME(33) = lblNAME_33
        mlblNAME(34) = lblNAME_34
        mlblNAME(35) = lblNAME_35
        mlblNAME(36) = lblNAME_36
        mlblNAME(37) = lblNAME_37
        mlblNAME(38) = lblNAME_38
        mlblNAME(39) = lblNAME_39

        mlblNAME(40) = lblNAME_40
        mlblNAME(41) = lblNAME_41
        mlblNAME(42) = lblNAME_42
        mlblNAME(43) = lblNAME_43
        mlblNAME(44) = lblNAME_44
        mlblNAME(45) = lblNAME_45

    End Sub

    ''' <summary>
    ''' Writes the Fkey snapshot taken in the Shown handler back onto keys 1 to 24 and redraws the
    ''' panel. Any enable or disable made to those keys since then is undone, while index 0 keeps
    ''' its current flag.
    ''' </summary>
    Private Sub subFkey_Function()

        For intI As Integer = 1 To 24
            CntFP.mcntFPintF_FUNC(intI) = Fkey(intI)
        Next

        CntFP.cntsubFP_Disp(1)

    End Sub


    '''=========================================================================
    ''' <summary>
    ''' TextBox GotFocus処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    '''=========================================================================
    Private Sub subTextBox_GotFocus(sender As System.Object, e As System.EventArgs)
        ''Tag項目にはTabIndexが記載されている
        Dim intINDEX As Integer = CInt(DirectCast(sender, System.Windows.Forms.TextBox).Tag)

    End Sub


    '''=========================================================================
    ''' <summary>
    ''' TextBox Leave処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    '''=========================================================================
    Private Sub subTextBox_Leave(sender As System.Object, e As System.EventArgs)
        ' Stores the control the form reports as active at the moment a text box raises Leave.
        mconCONTROL = Me.ActiveControl
    End Sub


    ''' <summary>
    ''' Builds the definition path, deserializes the XML into mXml画面定義 and converts it. Any failure
    ''' in the deserialize or convert steps ends with the form closing.
    ''' </summary>
    Private Sub subXml_画面定義_Read()

        ' The application path and file name are joined with no separator added, so gstrAPL_PATH
        ' must already end in one. For example, "Dir\" & "Def.xml" gives "Dir\Def.xml".
        mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File

        '---------------------------------------------------------------------------
        'XMLファイルRead処理
        Dim sr As New IO.StreamReader(mstrXml画面定義_File, Shift_JIS)
        ' The StreamReader is created before the Try, so only errors from deserialization and
        ' conversion reach the Catch below.
        Try
            ' XMLファイルの読み込み、逆シリアル化
            mXml画面定義 = serializer.Deserialize(sr)
            ' The reader is closed before the conversion runs. If the conversion throws, the Catch
            ' calls Close again, which StreamReader allows on an already-closed reader.
            sr.Close()
            Call subXml_to_項目Data()
        Catch ex As Exception
            With gobjCommDB
                ' Message 90/90 is fetched from the common DB object and shown only when
                ' FncGET_MSG returns True. In either case the reader is closed and the form is
                ' closed.
                If .FncGET_MSG(90, 90) = False Then
                Else
                    MsgBox(.mstrMsg_1)
                End If
            End With
            sr.Close()
            Me.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Each definition string from the XML is split on commas and passed, with its item index
    ''' constant, to sub各項目定義変換処理, which fills that entry of gudt項目Data. For example, "A,B,C" is
    ''' passed as the array {"A","B","C"}. The title uses index 0, and the other items use their C_
    ''' constants.
    ''' </summary>
    Private Sub subXml_to_項目Data()

        Dim strTitle() As String

        ' The title entry at index 0 gets the staff master (14) as its home field before its
        ' definition is converted.
        gudt項目Data(0).mintHome = 14

        '----------------------------------------
        'ＸＭＬ画面定義をデータ型に変換
        'タイトル
        strTitle = Split(mXml画面定義.Xmlタイトル, ",") : Call sub各項目定義変換処理(strTitle, 0)

        '--- 担当者選択項目 ---
        '日付
        strTitle = Split(mXml画面定義.Xml日付, ",") : Call sub各項目定義変換処理(strTitle, C_日付)
        '時間
        strTitle = Split(mXml画面定義.Xml時間, ",") : Call sub各項目定義変換処理(strTitle, C_時間)
        '店舗
        strTitle = Split(mXml画面定義.Xml店舗, ",") : Call sub各項目定義変換処理(strTitle, C_店舗)

        '--- メインコード(変更項目) ---
        '大分類
        strTitle = Split(mXml画面定義.Xml大分類, ",") : Call sub各項目定義変換処理(strTitle, C_大分)
        '分類
        strTitle = Split(mXml画面定義.Xml分類, ",") : Call sub各項目定義変換処理(strTitle, C_分類)
        '部門
        strTitle = Split(mXml画面定義.Xml部門, ",") : Call sub各項目定義変換処理(strTitle, C_部門)
        '仕入
        strTitle = Split(mXml画面定義.Xml仕入, ",") : Call sub各項目定義変換処理(strTitle, C_仕入)
        'メーカー
        strTitle = Split(mXml画面定義.Xmlメーカー, ",") : Call sub各項目定義変換処理(strTitle, C_メーカー)
        'クラス
        strTitle = Split(mXml画面定義.Xmlクラス, ",") : Call sub各項目定義変換処理(strTitle, C_クラス)
        '商品
        strTitle = Split(mXml画面定義.Xml商品, ",") : Call sub各項目定義変換処理(strTitle, C_商品)

        '--- サブコード(変更項目） ---
        '担当
        strTitle = Split(mXml画面定義.Xml担当, ",") : Call sub各項目定義変換処理(strTitle, C_担当)
        '顧客
        strTitle = Split(mXml画面定義.Xml顧客, ",") : Call sub各項目定義変換処理(strTitle, C_顧客)
        '客層
        strTitle = Split(mXml画面定義.Xml客層, ",") : Call sub各項目定義変換処理(strTitle, C_客層)
        '酒級
        strTitle = Split(mXml画面定義.Xml酒級, ",") : Call sub各項目定義変換処理(strTitle, C_酒級)
        'レジ-番号
        strTitle = Split(mXml画面定義.Xmlレジ番号, ",") : Call sub各項目定義変換処理(strTitle, C_レジ番号)
        '棚番号
        strTitle = Split(mXml画面定義.Xml棚番号, ",") : Call sub各項目定義変換処理(strTitle, C_棚番号)
        '端末番号
        strTitle = Split(mXml画面定義.Xml端末番号, ",") : Call sub各項目定義変換処理(strTitle, C_端末番号)

        '--- 検索項目（変更項目）---
        '区分
        strTitle = Split(mXml画面定義.Xml区分, ",") : Call sub各項目定義変換処理(strTitle, C_区分)
        '振替区分
        strTitle = Split(mXml画面定義.Xml振替区分, ",") : Call sub各項目定義変換処理(strTitle, C_振替区分)
        '伝票番号
        strTitle = Split(mXml画面定義.Xml伝票番号, ",") : Call sub各項目定義変換処理(strTitle, C_伝票番号)
        '特売
        strTitle = Split(mXml画面定義.Xml特売, ",") : Call sub各項目定義変換処理(strTitle, C_特売)
        '委託
        strTitle = Split(mXml画面定義.Xml委託, ",") : Call sub各項目定義変換処理(strTitle, C_委託)
        '移動先店舗
        strTitle = Split(mXml画面定義.Xml移動先店舗, ",") : Call sub各項目定義変換処理(strTitle, C_移動先店舗)
        '年月
        strTitle = Split(mXml画面定義.Xml年月, ",") : Call sub各項目定義変換処理(strTitle, C_年月)
        '伝票日付
        strTitle = Split(mXml画面定義.Xml伝票日付, ",") : Call sub各項目定義変換処理(strTitle, C_伝票日付)
        '入荷日付
        strTitle = Split(mXml画面定義.Xml入荷日付, ",") : Call sub各項目定義変換処理(strTitle, C_入荷日付)
        '発注日付
        strTitle = Split(mXml画面定義.Xml発注日付, ",") : Call sub各項目定義変換処理(strTitle, C_発注日付)

        'ダミー1～3
        strTitle = Split(mXml画面定義.Xmlダミー1, ",") : Call sub各項目定義変換処理(strTitle, C_ダミー1)
        ' The three dummy entries are converted the same way as the real items, each into its own
        ' C_ダミー slot.
        strTitle = Split(mXml画面定義.Xmlダミー2, ",") : Call sub各項目定義変換処理(strTitle, C_ダミー2)
        strTitle = Split(mXml画面定義.Xmlダミー3, ",") : Call sub各項目定義変換処理(strTitle, C_ダミー3)

        '----------------------------------------
        '帳票Ｈ設定
        strTitle = Split(mXml画面定義.Xml帳票ヘッダー, ",") : Call sub帳票ヘッダー項目定義変換処理(strTitle)

        'ラジオボタン設定
        strTitle = Split(mXml画面定義.Xmlラジオボタン1, ",") : Call subラジオボタン定義変換処理(strTitle, 1)
        ' The two radio-button definitions are converted into groups 1 and 2 in that order, after
        ' the report header.
        strTitle = Split(mXml画面定義.Xmlラジオボタン2, ",") : Call subラジオボタン定義変換処理(strTitle, 2)
        ' The printer name is taken from the XML as one unsplit string, unlike the comma-separated
        ' definitions above it.
        gstrPrinterNm = mXml画面定義.Xmlプリンター

    End Sub


End Class
