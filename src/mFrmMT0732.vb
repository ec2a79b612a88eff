' Declares the state of a Windows Forms screen: triples of text boxes and a label numbered 02–14
' and 31–45, fixed-size control arrays, the path and XmlSerializer for an XML screen definition, a
' Shift_JIS encoding, SQL fragment strings, record counters, event-suppression flags and layout
' and function-key constants. Field initializers run right after MyBase.New in the constructor, so
' every array, the serializer and the XmlData instance exist before InitializeComponent builds the
' controls. Dispose tears down the designer components container and then the base form.
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mFrmMT0732
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag separates an explicit Dispose call from finalization, and components
        ' stays Nothing when the designer added no components, so both checks are needed before
        ' releasing the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the form's window handle and child controls are
        ' released even when there is no components container.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each numbered group has a TENPO text box, a KOSU text box and a NAME label. WithEvents lets
    ''' Handles clauses attach to whatever control is currently assigned to the field.
    ''' </summary>
    Friend WithEvents lblNAME_14 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_14 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_13 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_13 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_13 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_12 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_12 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_12 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_11 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_11 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_11 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_10 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_10 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_09 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_09 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_09 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_08 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_08 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_08 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_07 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_07 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_07 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_06 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_06 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_06 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_05 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_05 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_05 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_04 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_04 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_04 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_03 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_03 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_03 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_02 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_02 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_02 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' The second block runs from 45 down to 31. The highest suffix, 45, equals the upper bound of
    ''' the 46-slot arrays mtxtTenpo, mtxtKOSU and mlblNAME, so a suffix can be used directly as an
    ''' index.
    ''' </summary>
    Friend WithEvents txtKOSU_45 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_45 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_45 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_44 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_44 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_44 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_43 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_43 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_43 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_42 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_42 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_42 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_41 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_41 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_41 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_40 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_40 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_40 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_39 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_39 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_39 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_38 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_38 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_38 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_37 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_37 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_37 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_36 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_36 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_36 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_35 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_35 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_35 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_34 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_34 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_34 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_33 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_33 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_33 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_32 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_32 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_32 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_31 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_31 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_31 As System.Windows.Forms.TextBox

    '/// <summary>チェックボックス有効/無効状態</summary>
    Public mbln有効(60) As Boolean      '/// <remarks>1:開始日指定 ～</remarks>

    '/// <summary>店舗コントロールテーブル</summary>
    Private mtxtTenpo(45) As System.Windows.Forms.TextBox
    '/// <summary>台数コントロールテーブル</summary>
    Private mtxtKOSU(45) As System.Windows.Forms.TextBox
    '/// <summary>店舗名コントロールテーブル</summary>
    Private mlblNAME(45) As System.Windows.Forms.Label

    ''' <summary>
    ''' Used as the array bound of cntTextBox below. Because initializers run in declaration order,
    ''' the array is sized with this value, 60, giving 61 slots. Changing the field later does not
    ''' resize the array.
    ''' </summary>
    Private mintMax_項目 As Integer = 60                  'データ元項目数
    ''' <summary>
    ''' The leading backslash lets this relative name be appended straight after a directory string
    ''' that has no trailing separator.
    ''' </summary>
    Private mstr画面定義_File As String = "\INI\MT0732_棚卸状況表.xml"         'XML画面定義 ファイル名
    Private mstrXml画面定義_File As String

    ''' <summary>
    ''' Encoding.GetEncoding throws if the named code page is unavailable, and this initializer runs
    ''' during construction, so the failure would stop the form from being created.
    ''' </summary>
    Private Shift_JIS As Encoding = Encoding.GetEncoding("Shift_JIS")           'シフトJISを参照

    Public mXml画面定義 As XmlData = New XmlData()  '///<summary>XML画面定義データ</summary>
    ''' <summary>
    ''' Built once per form instance for XmlData so reading and writing the screen definition can
    ''' reuse it. XmlSerializer requires XmlData to be public with a parameterless constructor,
    ''' which the New XmlData() above also relies on.
    ''' </summary>
    Private serializer As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(GetType(XmlData))

    ''' <summary>
    ''' The bound is read when the initializer runs, so the array has 61 slots (0 to 60).
    ''' </summary>
    Private cntTextBox(mintMax_項目) As System.Windows.Forms.TextBox             'CntメインテーブルのTextBoxコントロール
    ''' <summary>
    ''' 25 slots, indices 0 to 24, enough to index by every function-key constant below, which range
    ''' from 1 to 17.
    ''' </summary>
    Private Fkey(24) As Boolean   'マスメンFkey用Add 2013/09/12


#Region "Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' VB runs the field initializers of this class between MyBase.New and the next statement, so
    ''' the arrays and serializer are ready before InitializeComponent.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化を InitializeComponent() 呼び出しの後で追加します。

    End Sub


#End Region

#Region "初期値設定"

#Region "変数定義"

    ''' <summary>
    ''' These flags guard re-entrancy. While one is True, event handlers can tell that a check,
    ''' error or function-button action is already in progress.
    ''' </summary>
    Private mblnChk_Cancel As Boolean       'コントロールのチェックイベントキャンセル用 True=キャンセル
    Private mblnERR_On As Boolean           'エラーイベント発生中 True=発生中
    Private mblnFButton_On As Boolean       'FButtonイベント発生中 True=発生中
    Private mconCONTROL As New Control      'コントロールオブジェクト用

    'SQL組み立て用文字列
    Private mstrSQL As String               'SQL文一時保管用
    ''' <summary>
    ''' The SELECT is kept as three separate parts so the WHERE and ORDER BY clauses can be rebuilt
    ''' on their own and then joined after the main part.
    ''' </summary>
    Private mstrSQL_Main As String          'SQL-SELECT文 Main部
    Private mstrSQL_Where As String         'SQL-SELECT文 Where部
    Private mstrSQL_Order As String         'SQL-SELECT文 Order By部

    Private mstrCd As String                '検索コード保管用
    Private mstrNm As String                '検索名称保管用

    '2007/04/19 count ADD START
    Private mdecRec_Cnt As Decimal = 0D         'Select件数
    ''' <summary>
    ''' Decimal keeps the detail and total counts exact with no integer overflow when the counts are
    ''' added up.
    ''' </summary>
    Private mdecRec_Cnt_M As Decimal = 0D       'Select明細件数
    Private mdecRec_Cnt_T As Decimal = 0D       'Select件数計
    '2007/04/19 count ADD END

    Private mintHomeFlag As Integer = 0     'リストHome位置移動用
    '   0 :Enter_KeyDownイベント

#End Region

#Region "定数定義"

    '-- ファンクションキー定数 --
    Private Const F終了 As Integer = 1
    ''' <summary>
    ''' These numbers are function-key positions, and the gaps (2, 4, 9–11, 14–16) are keys with no
    ''' constant.
    ''' </summary>
    Private Const F中止 As Integer = 3
    Private Const F印刷 As Integer = 5
    Private Const F即印刷 As Integer = 6
    Private Const FＰＤＦ As Integer = 7
    Private Const FＣＳＶ As Integer = 8
    Private Const F実行 As Integer = 12
    Private Const F担当 As Integer = 13
    Private Const F設定 As Integer = 17

    '-- 表示条件定数（ｘ座標）--
    Private Const C_Left_A As Integer = 152
    ''' <summary>
    ''' These x and y values are fixed pixel positions on the form, so moving a condition control in
    ''' the designer means updating the matching constant.
    ''' </summary>
    Private Const C_Left_B As Integer = 355
    Private Const C_Left_C As Integer = 387
    Private Const C_Left_D As Integer = 695
    Private Const C_Left_E As Integer = 335
    Private Const C_Left_F As Integer = 570
    Private Const C_Top_A As Integer = 34
    Private Const C_Top_B As Integer = 6

    '-- 列挙定数（列定数）--
    Private Const C_日付 As Integer = 1
    ''' <summary>
    ''' Column constants run 1 to 30 in unbroken order. Index 0 is not used, and 28–30 are
    ''' placeholder slots.
    ''' </summary>
    Private Const C_時間 As Integer = 2
    Private Const C_店舗 As Integer = 3
    Private Const C_大分 As Integer = 4
    Private Const C_分類 As Integer = 5
    Private Const C_部門 As Integer = 6
    Private Const C_仕入 As Integer = 7
    Private Const C_メーカー As Integer = 8
    Private Const C_クラス As Integer = 9
    Private Const C_商品 As Integer = 10
    Private Const C_担当 As Integer = 11
    Private Const C_顧客 As Integer = 12
    Private Const C_客層 As Integer = 13
    Private Const C_酒級 As Integer = 14
    Private Const C_レジ番号 As Integer = 15
    Private Const C_棚番号 As Integer = 16
    Private Const C_端末番号 As Integer = 17
    Private Const C_区分 As Integer = 18
    Private Const C_振替区分 As Integer = 19
    Private Const C_伝票番号 As Integer = 20
    Private Const C_特売 As Integer = 21
    Private Const C_委託 As Integer = 22
    Private Const C_移動先店舗 As Integer = 23
    Private Const C_年月 As Integer = 24
    Private Const C_伝票日付 As Integer = 25
    Private Const C_入荷日付 As Integer = 26
    Private Const C_発注日付 As Integer = 27
    Private Const C_ダミー1 As Integer = 28
    Private Const C_ダミー2 As Integer = 29
    Private Const C_ダミー3 As Integer = 30

    '-- 列挙定数（ラジオボタンIndex定数）--
    Private Const C_基本 As Integer = 0
    ''' <summary>
    ''' These are zero-based positions of a two-choice radio group, so C_基本 is the first button.
    ''' </summary>
    Private Const C_バラ As Integer = 1


    '-- 列挙定数（行定数）--
    Private Const C_仕入_T As Integer = 36
    ''' <summary>
    ''' Row constants are not consecutive (33, 34, 36, 38, 39), so they cannot be derived by adding
    ''' an offset to one another.
    ''' </summary>
    Private Const C_売上_T As Integer = 34
    Private Const C_移動_T As Integer = 38
    Private Const C_発注_T As Integer = 33
    Private Const C_棚卸_T As Integer = 39

    Private Const C_CalendarX_From As Integer = 275
    Private Const C_CalendarX_To As Integer = 808
    Private Const C_CalendarWidth As Integer = 136
    Private Const C_CalendarHeight As Integer = 145
    ''' <summary>
    ''' The _Min positions make up for the narrower width. 373+200 gives a right edge of 573 and
    ''' 555+20 gives 575, while 608+200=808 and 790+20=810, so a shrunk box keeps almost the same
    ''' right edge. 808 also equals C_CalendarX_To.
    ''' </summary>
    Private Const C_ComboBoxX_From As Integer = 373
    Private Const C_ComboBoxX_To As Integer = 608
    Private Const C_ComboBoxX_From_Min As Integer = 555
    Private Const C_ComboBoxX_To_Min As Integer = 790
    Private Const C_ComboBoxWidth As Integer = 200
    Private Const C_ComboBoxWidth_Min As Integer = 20
    Private Const C_ComboBoxHeight As Integer = 20
#End Region

#Region "変数"
    ''' <summary>
    ''' Its type is NnsTextBox.NnsTextBox rather than a standard TextBox, so any members or events
    ''' it uses come from that library.
    ''' </summary>
    Private mTxtBox As NnsTextBox.NnsTextBox        'マスタメンテコントロール

    Private mintTag As Integer                      'Tagプロパティ用
    Private mintTENPO As Integer
#End Region
#End Region

End Class
