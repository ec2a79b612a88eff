' Handles the store-code range condition on this form: it lays out the From/To store fields from
' the per-item definitions in gudt項目Data, loads the store table used for name lookups and the two
' combo lists, checks entries when a field loses focus, and writes the final range into
' gPara基本明細(3). A double-click (or label click) runs subタグ処理, which opens the shared lookup dialog
' gFrmMs_Get. The chosen code and name come back through mstrCd, mstrNm and mintHomeFlag and are
' applied by the LostFocus handlers. mblnChk_Cancel is shared by these handlers to skip or force
' validation. subGetTenpoNM must run before the combo binding and any name lookup.
Option Explicit On 

Imports MT0732.ModMT0732_Main
Imports System.Data.OracleClient

Partial Public Class mFrmMT0732

    Inherits System.Windows.Forms.Form

    ' 20040115 MOV-------------------------------------------

    ' Tagに挿入されているデータを保持
    ' 20040115 MOV-------------------------------------------

#Region "定数宣言"

    'コンボボックス位置定数

#End Region

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    ' XML定義体
    Public Structure XmlData
        ''' <summary>
        ''' Holds one string per condition or setting, including title, date, time, printer and
        ''' radio-button values, for the XML definition.
        ''' </summary>
        Public Xml名称 As String
        Public Xmlタイトル As String
        Public Xml日付 As String
        Public Xml時間 As String

        Public Xml店舗 As String
        Public Xml大分類 As String
        Public Xml分類 As String
        Public Xml部門 As String
        Public Xml仕入 As String
        Public Xmlメーカー As String
        Public Xmlクラス As String
        Public Xml商品 As String
        Public Xml担当 As String
        Public Xml顧客 As String
        Public Xml客層 As String           ' ### 20080407 ADD
        Public Xml酒級 As String           ' ### 2011/07/20 ADD
        Public Xmlレジ番号 As String       ' ### 20080407 ADD
        Public Xml棚番号 As String
        Public Xml端末番号 As String       ' ### 2013/11/07 ADD
        Public Xml区分 As String
        Public Xml振替区分 As String        ' ### 20080407 ADD
        Public Xml伝票番号 As String       ' ###20130518 ADD
        Public Xml特売 As String
        Public Xml委託 As String
        Public Xml移動先店舗 As String
        Public Xml年月 As String
        Public Xml伝票日付 As String
        Public Xml入荷日付 As String
        Public Xml発注日付 As String
        Public Xmlダミー1 As String
        Public Xmlダミー2 As String
        Public Xmlダミー3 As String
        Public Xml帳票ヘッダー As String
        Public Xmlラジオボタン1 As String  ' 2011/12/20
        Public Xmlラジオボタン2 As String  ' 2011/12/20
        Public Xmlプリンター As String
    End Structure

    ''' <summary>
    ''' Opens the master lookup dialog for item intTag, using the item's mintHome value as the
    ''' master kind. The dialog is shown only when intFrmFlag ends at 1. On OK, the result is left
    ''' in mstrCd and mstrNm with mintHomeFlag = 1 for the field's LostFocus handler to pick up.
    ''' </summary>
    Private Sub subHome_Key_Down(ByVal intTag As Integer)

        Dim intYoushiki As Integer         'Homeボタンのクリックがどの条件を指すかを一時入れておく変数
        ' Kinds 4, 10, 18, 20 and 28 get a store filter as condition 1. Every other kind gets
        ' condition 1 cleared.
        intYoushiki = gudt項目Data(intTag).mintHome

        Dim frmGET As frmMASTER_GET.mfrmMASTER_GET
        Dim intFrmFlag As Integer

        '初期化
        mstrCd = ""
        mstrNm = ""
        mintHomeFlag = 0
        intFrmFlag = 0

        ' Works on the shared dialog instance, so condition fields set on an earlier call stay on
        ' it unless they are reset here.
        frmGET = gFrmMs_Get

        If intYoushiki = 4 _
         Or intYoushiki = 10 _
         Or intYoushiki = 18 _
         Or intYoushiki = 20 _
         Or intYoushiki = 28 Then        '書式３（入力項目Ｆｒｏｍ〜Ｔｏ）対応
            ' If the store item is not shown on this screen, intFrmFlag stays 0 and no dialog
            ' opens for these kinds.
            If gudt項目Data(C_店舗).mintFlag = 1 Then
                If gudt項目Data(C_店舗).mintToTxtFlag = 1 Then   'Ｆｒｏｍ〜Ｔｏ有の時
                    ' In range mode, the lookup is narrowed to a store only when both ends match.
                    ' For example, From=12 and To=12 gives condition 1 = 12..12. With From=1 and
                    ' To=50 the dialog is not opened at all.
                    If txt店舗From.Text = txt店舗To.Text Then   '画面にデータが入ってて一致している時は、Ｆｒｏｍ〜Ｔｏの条件にセット　11/06/08 ADD START
                        frmGET.mlngInCond1_From = CLng(txt店舗From.Text)
                        frmGET.mlngInCond1_To = CLng(txt店舗To.Text)
                        intFrmFlag = 1
                    End If

                Else
                    ' With a single store field, the From value becomes both ends of the
                    ' condition.
                    frmGET.mlngInCond1_From = CLng(txt店舗From.Text)
                    frmGET.mlngInCond1_To = CLng(txt店舗From.Text)
                    intFrmFlag = 1
                End If
            End If
        Else                                    '  Else Homeボタンを押された時に条件を初期化する。
            frmGET.mblnInCond1_Flag = False
            frmGET.mstrInCond1_Name = ""
            frmGET.mlngInCond1_From = 0
            frmGET.mlngInCond1_To = 0
            intFrmFlag = 1
        End If

        If intFrmFlag = 1 Then
            '初期化
            frmGET.mblnInCond2_Flag = False
            frmGET.mstrInCond2_Name = ""
            frmGET.mlngInCond2_From = 0
            frmGET.mlngInCond2_To = 0

            '共通項目
            frmGET.mintInMaster = intYoushiki      'マスター指定（ 1 = 部門マスター ）
            frmGET.mintInKaisya = gintIni会社       '会社指定     （ 会社コード ）

            ' Set before ShowDialog so the LostFocus that fires when the dialog takes focus skips
            ' validation of the half-entered field.
            mblnChk_Cancel = True

            If frmGET.mblnInCond1_Flag Then
                ' Enlarges the dialog when filter conditions are active. In the
                ' kinds-4/10/18/20/28 branch, mblnInCond1_Flag is not set here and keeps its value
                ' from earlier use.
                frmGET.Height = 500
                If frmGET.mblnInCond2_Flag Then
                    frmGET.Height = 525
                End If
            End If

            frmGET.ShowDialog()

            ' Only a confirmed selection sets mintHomeFlag. Cancelling leaves mstrCd and mstrNm
            ' empty.
            If frmGET.mblnOutFlag Then
                mintHomeFlag = 1
                Select Case frmGET.mintInMaster
                    Case 3      '店
                        ' The "#...0" patterns print at least one digit with no leading zeros, so
                        ' 7 becomes "7" and 12345 becomes "12345". The count of # only bounds the
                        ' expected width for each master.
                        mstrCd = Format(frmGET.mlngOutCD, "####0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        '移動元・先のフォーカスを当てる様に
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Case 4      '大分類
                        mstrCd = Format(frmGET.mlngOutCD, "###0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Case 5      '分類
                        mstrCd = Format(frmGET.mlngOutCD, "###0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Case 6      '部門
                        mstrCd = Format(frmGET.mlngOutCD, "###0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Case 7      '仕入先
                        mstrCd = Format(frmGET.mlngOutCD, "###0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Case 8      'メーカー
                        mstrCd = Format(frmGET.mlngOutCD, "#####0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Case 9      'クラス
                        mstrCd = Format(frmGET.mlngOutCD, "########0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Case 10      '商品
                        mstrCd = Format(frmGET.mlngOutCD, "############0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Case 14     '担当者
                        mstrCd = Format(frmGET.mlngOutCD, "####0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Case 22     '取消原番号
                        mstrCd = Format(frmGET.mlngOutCD, "############0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Case 23     '端末
                        mstrCd = Format(frmGET.mlngOutCD, "###0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Case 18     '区分
                        mstrCd = Format(frmGET.mlngOutCD, "##0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Case 20     '振替区分
                        mstrCd = Format(frmGET.mlngOutCD, "##0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Case 28     'ダミー1
                        mstrCd = Format(frmGET.mlngOutCD, "##0")
                        mstrNm = gFrmMs_Get.mstrOutNM
                        SelectNextControl(Me.ActiveControl, True, True, True, True)
                End Select

                ' Tag 0 is the person-in-charge entry. Its code goes to the header control, the
                ' person's data is reloaded, and the screen is reset by sub画面初期化.
                If intTag = 0 Then
                    'TANTO
                    Me.CntHP.mcntHP_NAME(8) = Format(frmGET.mlngOutCD, "####0")
                    Call subTANTO_Get(True)
                    SelectNextControl(Me.ActiveControl, True, True, True, True)

                    Call subFkey_Function()
                    Call sub画面初期化()
                End If
            Else
                ' A cancelled lookup on tag 0 still re-applies the function-key state.
                If intTag = 0 Then
                    Call subFkey_Function()
                End If
            End If
        End If

        ' Drops only this local reference. gFrmMs_Get still holds the dialog for the next lookup.
        frmGET = Nothing
    End Sub


    ''' <summary>
    ''' Builds the CD/NM columns of gdtbTenpo and fills it for the configured company. It must run
    ''' only once per table, because adding a column named CD a second time raises an exception.
    ''' </summary>
    Private Sub subGetTenpoNM()
        Dim ca(0) As DataColumn

        '店舗コード
        ca(0) = gdtbTenpo.Columns.Add("CD", GetType(Integer))
        ' CD is made the primary key so fncTenpo_Nm_Get can look stores up with Rows.Find.
        gdtbTenpo.PrimaryKey = ca

        '店舗名称
        gdtbTenpo.Columns.Add("NM", GetType(String))

        Dim objTenpo As New clsTENPO.mclsTENPO()
        With objTenpo
            .mintKAISYA = gintIni会社
            .fncSQL_DataTable_Index_Get(gdtbTenpo)

        End With
    End Sub


    Public Sub subコンボボックスデータ設定()

        '店舗　コンボデータ設定
        cbo店舗From.DataSource = gdtbTenpo
        cbo店舗From.DisplayMember = "NM"

        cbo店舗To.DataSource = gdtbTenpo
        cbo店舗To.DisplayMember = "NM"

    End Sub


    ''' <summary>
    ''' Reads the Tag of the focused control, not the sender, stores it in mintTag, and starts a
    ''' lookup when that item defines a Home master. Callers such as the label click therefore act
    ''' on whichever text box currently has focus.
    ''' </summary>
    Public Sub subタグ処理()
        '***********************************************************
        'TAGに挿入されたデータを分離させ、一時的に退避させます。
        '***********************************************************
        Dim intTag As Integer

        ' タグの初期化
        mintTag = 0

        ' タグの設定（現在のカーソル位置にあるテキストボックスの）
        intTag = CInt(Me.ActiveControl.Tag)
        ' グローバル変数に設定
        mintTag = CInt(Me.ActiveControl.Tag)

        '取得した値をもとに、該当のイベント処理に向かわせます。
        Select Case intTag
            '追加
            Case 5, 6
                ' Tags 5 and 6 are mapped to the store item for the lookup, while mintTag keeps
                ' the raw tag value.
                intTag = C_店舗
        End Select
        '先にハンドリングを済ませる
        If gudt項目Data(intTag).mintHome > 0 Then
            subHome_Key_Down(intTag)
        End If

    End Sub

    ''' <summary>
    ''' Returns the store name for a code, or an empty string when the code is not in gdtbTenpo (for
    ''' example, 0 or 99999 if no such rows exist).
    ''' </summary>
    Private Function fncTenpo_Nm_Get(ByVal intCd As Integer) As String
        Dim args(0) As Object
        Dim drw As DataRow
        args(0) = intCd
        drw = gdtbTenpo.Rows.Find(args)
        If drw Is Nothing Then
            fncTenpo_Nm_Get = ""
        Else
            fncTenpo_Nm_Get = drw("NM").ToString
        End If
    End Function

    Private Sub txt店舗From_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt店舗From.DoubleClick
        Call subタグ処理()
    End Sub

    ''' <summary>
    ''' Validates the From store when it loses focus. A pending lookup result takes priority.
    ''' Otherwise the check is skipped while mblnChk_Cancel or the control's own error flag is set.
    ''' </summary>
    Private Sub txt店舗From_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt店舗From.LostFocus
        '//////////////////////////////////////////////////////
        Dim int店舗 As Integer

        mblnERR_On = False

        ' Records the form's active control at this point in the shared mconCONTROL.
        mconCONTROL = Me.ActiveControl


        'OBJ004 MOD 20040325 START
        If mintHomeFlag = 1 Then
            ' Applies the code and name chosen in subHome_Key_Down, then clears the flag so the
            ' result is used once.
            txt店舗From.Text = mstrCd
            lbl店舗NmFrom.Text = mstrNm
            mintHomeFlag = 0
        ElseIf Not (mblnChk_Cancel Or txt店舗From.NnsErrValue) Then
            'OBJ004 MOD 20040325 END

            If txt店舗From.Text = Nothing Then
                txt店舗From.Text = gudt項目Data(C_店舗).mlngInitFrom
                txt店舗From.Focus()
                mblnERR_On = True
            Else
                '   txt店舗From_LostFocus
                int店舗 = CInt(Mid(txt店舗From.Text, 1, 5))

                lbl店舗NmFrom.Text = fncTenpo_Nm_Get(int店舗)
                ' 0 is the open lower bound, so no name is shown for it.
                If txt店舗From.Text = "0" Then lbl店舗NmFrom.Text = ""
            End If
        End If

        ' After this, mblnChk_Cancel is True only if this field just failed or its own error flag
        ' is set. That state decides whether the next LostFocus validates.
        mblnChk_Cancel = False
        If mblnERR_On = True Then
            mblnChk_Cancel = True
        End If

        'OBJ004 ADD 20040325 START
        If txt店舗From.NnsErrValue Then
            mblnChk_Cancel = True
        End If
        'OBJ004 ADD 20040325 END

    End Sub

    Private Sub txt店舗To_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt店舗To.DoubleClick
        Call subタグ処理()
    End Sub

    ''' <summary>
    ''' Same checks as the From handler, then a range check. The range check runs after a lookup
    ''' result too, so a chosen To store below From is still rejected.
    ''' </summary>
    Private Sub txt店舗To_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt店舗To.LostFocus

        Dim int店舗 As Integer

        mblnERR_On = False
        mconCONTROL = Me.ActiveControl

        'OBJ004 MOD 20040325 START
        If mintHomeFlag = 1 Then
            txt店舗To.Text = mstrCd
            lbl店舗NmTo.Text = mstrNm
            mintHomeFlag = 0

        ElseIf Not (mblnChk_Cancel Or txt店舗To.NnsErrValue) Then
            'OBJ004 MOD 20040325 END

            If txt店舗To.Text = Nothing Then
                txt店舗To.Text = gudt項目Data(C_店舗).mlngInitTo
                txt店舗To.Focus()
                mblnERR_On = True
            Else
                'txt店舗To_LostFocus
                int店舗 = CInt(Mid(txt店舗To.Text, 1, 5))
                lbl店舗NmTo.Text = fncTenpo_Nm_Get(int店舗)
                ' 99999 is the open upper bound, so no name is shown for it.
                If txt店舗To.Text = "99999" Then lbl店舗NmTo.Text = ""
            End If
        End If

        '//////////////////////////////////////////////////////
        If CLng(txt店舗From.Text) > CLng(txt店舗To.Text) Then
            With gobjCommDB
                If .FncGET_MSG(16, 16) Then
                    CntFP.mcntFPstrMsg = .mstrMsg_1
                End If
                CntFP.cntsubFP_Disp(5)
                txt店舗To.Focus()
                mblnERR_On = True
            End With
        Else
            CntFP.mcntFPstrMsg = ""
            CntFP.cntsubFP_Disp(5)
        End If

        mblnChk_Cancel = False
        If mblnERR_On = True Then
            mblnChk_Cancel = True
        End If

        'OBJ004 ADD 20040325 START
        If txt店舗To.NnsErrValue Then
            mblnChk_Cancel = True
        End If
        'OBJ004 ADD 20040325 END

    End Sub

    ''' <summary>
    ''' When the item allows copying, Enter or Home in From fills To with the same code, so 120
    ''' becomes the single-store range 120..120. Empty and 0 are not copied, so the open range stays
    ''' as it is.
    ''' </summary>
    Private Sub txt店舗From_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt店舗From.KeyDown
        If gudt項目Data(C_店舗).mintCopyFlag = 1 Then
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Home Then
                If txt店舗From.Text = Nothing Then
                    Exit Sub
                End If
                If txt店舗From.Text = "0" Then
                    Exit Sub
                End If
                '項目を上からコピー
                txt店舗To.Text = txt店舗From.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking the caption opens the lookup only when the item has a single field. Because labels
    ''' do not take focus, subタグ処理 uses the Tag of the control that has focus.
    ''' </summary>
    Private Sub lbl店舗_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl店舗.MouseClick
        If gudt項目Data(C_店舗).mintToTxtFlag <> 1 Then
            Call subタグ処理()
        End If
    End Sub

    Private Sub cbo店舗From_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗From.DropDown
        ' Widens the combo while its list is open and caps the visible rows at 10. DropDownClosed
        ' shrinks it back to the _Min position and width.
        cbo店舗From.SetBounds(C_ComboBoxX_From, gudt項目Data(C_店舗).mintPosY + C_Top_B, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo店舗From.MaxDropDownItems = 10

    End Sub

    Private Sub cbo店舗To_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗To.DropDown
        cbo店舗To.SetBounds(C_ComboBoxX_To, gudt項目Data(C_店舗).mintPosY + C_Top_B, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo店舗To.MaxDropDownItems = 10
    End Sub

    Private Sub cbo店舗From_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗From.DropDownClosed
        cbo店舗From.SetBounds(C_ComboBoxX_From_Min, gudt項目Data(C_店舗).mintPosY + C_Top_B, C_ComboBoxWidth_Min, C_ComboBoxHeight)
        cbo店舗From.Refresh()
        ' Focus goes to the To box after either combo closes.
        txt店舗To.Focus()
    End Sub

    Private Sub cbo店舗To_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗To.DropDownClosed
        cbo店舗To.SetBounds(C_ComboBoxX_To_Min, gudt項目Data(C_店舗).mintPosY + C_Top_B, C_ComboBoxWidth_Min, C_ComboBoxHeight)
        cbo店舗To.Refresh()
        txt店舗To.Focus()
    End Sub

    Private Sub cbo店舗From_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗From.SelectionChangeCommitted
        Dim drRow As DataRow

        ' The row is taken by position, so this stays correct only while gdtbTenpo's row order
        ' matches the list order.
        drRow = gdtbTenpo.Rows(cbo店舗From.SelectedIndex)
        txt店舗From.Text = Format(CInt(drRow("CD")), "####0")
        lbl店舗NmFrom.Text = CStr(drRow("NM"))
        txt店舗From.Focus()
    End Sub

    Private Sub cbo店舗To_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo店舗To.SelectionChangeCommitted
        Dim drRow As DataRow

        drRow = gdtbTenpo.Rows(cbo店舗To.SelectedIndex)
        txt店舗To.Text = Format(CInt(drRow("CD")), "####0")
        lbl店舗NmTo.Text = CStr(drRow("NM"))
        txt店舗To.Focus()
    End Sub

    ''' <summary>
    ''' Copies the store range into search parameter slot 3. The full range 0..99999 turns the
    ''' condition off. Any narrower range, such as 10..50, turns it on.
    ''' </summary>
    Private Sub sub検索条件設定()
        If gudt項目Data(C_店舗).mintFlag = 1 Then
            If gudt項目Data(C_店舗).mintToTxtFlag = 1 Then
                If CLng(txt店舗From.Text) = 0 And CLng(txt店舗To.Text) = 99999 Then
                    gPara基本明細(3).blnWhereFlag = False
                Else
                    gPara基本明細(3).blnWhereFlag = True
                End If
                gPara基本明細(3).lngFrom = CLng(txt店舗From.Text)
                gPara基本明細(3).lngTo = CLng(txt店舗To.Text)
            Else
                ' In single-field mode, the condition is always on, with From as both bounds.
                gPara基本明細(3).blnWhereFlag = True
                gPara基本明細(3).lngFrom = CLng(txt店舗From.Text)
                gPara基本明細(3).lngTo = CLng(txt店舗From.Text)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Resets the screen to its starting state. The store range becomes the item defaults when
    ''' gintIni処理店舗 is 99999, and that store on both ends otherwise, with names looked up again.
    ''' </summary>
    Private Sub sub画面初期化()
        If gintIni処理店舗 = 99999 Then
            txt店舗From.Text = gudt項目Data(C_店舗).mlngInitFrom
        Else
            txt店舗From.Text = gintIni処理店舗
        End If
        lbl店舗NmFrom.Text = fncTenpo_Nm_Get(CInt(txt店舗From.Text))
        If gintIni処理店舗 = 99999 Then
            txt店舗To.Text = gudt項目Data(C_店舗).mlngInitTo
        Else
            txt店舗To.Text = gintIni処理店舗
        End If
        lbl店舗NmTo.Text = fncTenpo_Nm_Get(CInt(txt店舗To.Text))

        'ID 変更
        'チェックボックスとテキストボックスのインデックス番号
        For intIndex As Integer = 1 To 45
            mtxtTenpo(intIndex).Visible = False
            mtxtKOSU(intIndex).Visible = False
            mlblNAME(intIndex).Visible = False
            mtxtTenpo(intIndex).ReadOnly = True
            mtxtKOSU(intIndex).ReadOnly = True
            mtxtTenpo(intIndex).BackColor = System.Drawing.Color.White
            mtxtKOSU(intIndex).BackColor = System.Drawing.Color.White
            mlblNAME(intIndex).ForeColor = System.Drawing.Color.Black
        Next intIndex


        ' Only exit, cancel, person-in-charge and settings keys are enabled at start.
        ' subFkey_Function then applies this Fkey state.
        Fkey(F終了) = True
        Fkey(F中止) = True
        Fkey(F印刷) = False
        Fkey(F即印刷) = False
        Fkey(FＰＤＦ) = False
        Fkey(FＣＳＶ) = False
        Fkey(F担当) = True
        Fkey(F設定) = True

        ' 20040111 PG移送分 START-------------------------------
        subFkey_Function()

        ' Cleared so the next LostFocus validates normally.
        mblnChk_Cancel = False


    End Sub

    ''' <summary>
    ''' Positions and configures the store controls from the item definitions and sets the header
    ''' title from item 0.
    ''' </summary>
    Private Sub sub画面項目セット処理()

        Dim intCNT As Integer
        Dim int配列ID As Integer

        gHeaderTitle = RTrim(gudt項目Data(0).mstrMemo1)

        '     ⇒ 配列が偶数の場合は、２で割った数  
        '        奇数の場合は、２で割って小数点でない場合
        '        奇数の場合は、２で割った時、小数点の場合は、２で割った半分の数字に１を足した数

        '右の項目をセット
        For intCNT = 1 To CInt(mintMax_項目 / 2)

            int配列ID = intCNT

            Select Case intCNT
                Case C_店舗                             ' 店舗
                    If gudt項目Data(int配列ID).mintFlag = 1 Then
                        lbl店舗.Left = gudt項目Data(int配列ID).mintPosX
                        txt店舗From.Left = gudt項目Data(int配列ID).mintPosX + C_Left_A
                        lbl店舗から.Left = gudt項目Data(int配列ID).mintPosX + C_Left_B
                        txt店舗To.Left = gudt項目Data(int配列ID).mintPosX + C_Left_C
                        lbl店舗.Top = gudt項目Data(int配列ID).mintPosY + C_Top_B
                        txt店舗From.Top = gudt項目Data(int配列ID).mintPosY + C_Top_B
                        lbl店舗から.Top = gudt項目Data(int配列ID).mintPosY + C_Top_B
                        txt店舗To.Top = gudt項目Data(int配列ID).mintPosY + C_Top_B
                        lbl店舗NmFrom.Left = gudt項目Data(int配列ID).mintPosX + C_Left_A
                        lbl店舗NmTo.Left = gudt項目Data(int配列ID).mintPosX + C_Left_C
                        lbl店舗Note.Left = gudt項目Data(int配列ID).mintPosX + C_Left_A
                        lbl店舗NmFrom.Top = gudt項目Data(int配列ID).mintPosY + C_Top_A
                        lbl店舗NmTo.Top = gudt項目Data(int配列ID).mintPosY + C_Top_A
                        lbl店舗Note.Top = gudt項目Data(int配列ID).mintPosY + C_Top_A

                        cbo店舗From.Top = gudt項目Data(int配列ID).mintPosY + C_Top_B
                        cbo店舗To.Top = gudt項目Data(int配列ID).mintPosY + C_Top_B
                        cbo店舗From.Left = gudt項目Data(int配列ID).mintPosX + C_Left_E
                        cbo店舗To.Left = gudt項目Data(int配列ID).mintPosX + C_Left_F

                        '　１つ以上配置されていない場合、予めフォーカスを割り当てる
                        If gintIni処理店舗 = 99999 Then
                            If gudt項目Data(int配列ID).mintIndex = 1 Then
                                mTxtBox = txt店舗From
                            End If
                        Else
                            If gudt項目Data(int配列ID).mintIndex = 3 Then
                                mTxtBox = txt店舗From
                            End If
                        End If

                        '      △　配置確定後（＝確定した時点で、TABストップを行う
                        txt店舗From.TabIndex = gudt項目Data(int配列ID).mintIndex
                        txt店舗From.TabStop = CBool(gudt項目Data(int配列ID).mintTabStop)
                        txt店舗To.TabIndex = gudt項目Data(int配列ID).mintIndex + 1
                        txt店舗To.TabStop = CBool(gudt項目Data(int配列ID).mintTabStop)

                        lbl店舗.Text = gudt項目Data(int配列ID).mstrName
                        lbl店舗.Visible = True
                        lbl店舗NmFrom.Visible = True
                        txt店舗From.Visible = True
                        cbo店舗From.Visible = True
                        lbl店舗.Enabled = True
                        lbl店舗NmFrom.Enabled = True
                        txt店舗From.Enabled = True
                        cbo店舗From.Enabled = True

                        ' The To box, the separator and the To combo are shown only for range
                        ' items.
                        If gudt項目Data(int配列ID).mintToTxtFlag = 1 Then
                            lbl店舗NmTo.Visible = True
                            lbl店舗から.Visible = True
                            txt店舗To.Visible = True
                            cbo店舗To.Visible = True
                            lbl店舗NmTo.Enabled = True
                            lbl店舗から.Enabled = True
                            txt店舗To.Enabled = True
                            cbo店舗To.Enabled = True
                        End If

                        ' When a note is defined, it replaces both name labels.
                        If gudt項目Data(int配列ID).mintNoteFlag = 1 Then
                            lbl店舗Note.Visible = True
                            lbl店舗Note.Enabled = True
                            lbl店舗Note.Text = gudt項目Data(int配列ID).mstrNoteContents
                            lbl店舗NmFrom.Visible = False
                            lbl店舗NmFrom.Enabled = False
                            lbl店舗NmTo.Visible = False
                            lbl店舗NmTo.Enabled = False
                        End If

                        If gintIni処理店舗 = 99999 Then
                            txt店舗From.Text = gudt項目Data(int配列ID).mlngInitFrom    ' 20040107
                            txt店舗To.Text = gudt項目Data(int配列ID).mlngInitTo        ' 20040107
                        Else
                            txt店舗From.Enabled = False
                            cbo店舗From.Visible = False
                            txt店舗To.Visible = False
                            cbo店舗To.Visible = False
                            lbl店舗NmTo.Visible = False
                            lbl店舗から.Visible = False
                            txt店舗From.Text = gintIni処理店舗
                            txt店舗To.Text = gintIni処理店舗
                            lbl店舗NmFrom.Text = fncTenpo_Nm_Get(CInt(txt店舗From.Text))
                        End If

                        '　テキストボックス属性設定
                        txt店舗From.NnsMaxByte = gudt項目Data(int配列ID).mintNnsMaxByte
                        txt店舗To.NnsMaxByte = gudt項目Data(int配列ID).mintNnsMaxByte
                        txt店舗From.MaxLength = gudt項目Data(int配列ID).mintNnsMaxByte
                        txt店舗To.MaxLength = gudt項目Data(int配列ID).mintNnsMaxByte
                    End If
                    '追加

            End Select
        Next
    End Sub

End Class
