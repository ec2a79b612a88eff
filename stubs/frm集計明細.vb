'====================================================================
' スタブ: 共通ライブラリ cls共通処理 の条件範囲・集計項目ダイアログ（gFrm集計明細）の代替。
' 渡された条件（店舗範囲・集計項目）を表示し、OK で棚卸データから
' 店舗 GTENPO と集計項目の数量 TOT1_KOSU の表 gudtOutTable_1 を作る。キャンセルは gblnCancel。
'====================================================================
Namespace cls共通処理

    ''' <summary>
    ''' The total item is the lowest index flagged both to get and with intTotal41 = 1, else 0; OK
    ''' builds gudtOutTable_1 from each TANA row's TENPO and the column KOSU plus that index (item 4
    ''' reads KOSU4), keeping only stores inside gPara基本(3)'s bounds when its flag is set.
    ''' gblnCancel turns True on showing, so only OK clears it.
    ''' </summary>
    Public Class frm集計明細
        Inherits Form

        Public Structure Para基本
            Public blnWhereFlag As Boolean       '条件あり
            Public lngFrom As Long
            Public lngTo As Long
            Public intGroup As Integer
        End Structure

        Public Structure Para取得
            Public blnGetFlag As Boolean         '取得する
            Public intTotal41 As Integer         '1:集計する
        End Structure

        Public Structure Para明細
            Public blnGetFlag As Boolean
        End Structure

        Public gPara基本(60) As Para基本          '条件（項目番号毎）
        Public gPara取得(60) As Para取得          '取得項目
        Public gPara明細(60) As Para明細          '明細の項目
        Public gintDataTableNo As Integer
        Public gintBaraType As Integer
        Public gintTanaDate As Integer
        Public gblnCancel As Boolean              'True:キャンセル
        Public gudtOutTable_1 As New DataTable    '結果（GTENPO, TOT1_KOSU）

        Private lblCond As New Label
        Private WithEvents btnOK As New Button
        Private WithEvents btnCancel As New Button

        Public Sub New()
            Text = "条件範囲・集計項目"
            ClientSize = New Size(400, 140)
            StartPosition = FormStartPosition.CenterParent
            lblCond.Name = "lblCond"
            lblCond.SetBounds(10, 10, 380, 80)
            btnOK.Name = "btnOK"
            btnOK.Text = "ＯＫ"
            btnOK.SetBounds(200, 100, 90, 30)
            btnCancel.Name = "btnCancel"
            btnCancel.Text = "キャンセル"
            btnCancel.SetBounds(300, 100, 90, 30)
            Controls.AddRange(New Control() {lblCond, btnOK, btnCancel})
            AcceptButton = btnOK
            CancelButton = btnCancel
        End Sub

        '********************************************************************
        '　パラメータ初期化
        '********************************************************************
        Public Sub subPara_new()
            ReDim gPara基本(60)
            ReDim gPara取得(60)
            ReDim gPara明細(60)
            gintDataTableNo = 0
            gintBaraType = 0
            gintTanaDate = 0
            gblnCancel = False
        End Sub

        '/// <summary>集計する項目番号（取得かつ集計の項目）</summary>
        Private Function fnc集計項目() As Integer
            For intI As Integer = 0 To 60
                If gPara取得(intI).blnGetFlag And gPara取得(intI).intTotal41 = 1 Then Return intI
            Next
            Return 0
        End Function

        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Not Visible Then Exit Sub
            gblnCancel = True
            With gPara基本(3)
                lblCond.Text = "店舗：" & If(.blnWhereFlag, .lngFrom & " ～ " & .lngTo, "全店舗") & vbCrLf &
                               "集計項目：" & fnc集計項目()
            End With
        End Sub

        '********************************************************************
        '　OK：棚卸データを店舗条件で取り出す
        '********************************************************************
        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            Dim strKOSU As String = "KOSU" & fnc集計項目()
            gudtOutTable_1 = New DataTable
            gudtOutTable_1.Columns.Add("GTENPO", GetType(Integer))
            gudtOutTable_1.Columns.Add("TOT1_KOSU", GetType(Decimal))
            For Each drw As DataRow In fncDB_Table("TANA").Rows
                Dim lngTENPO As Long = CLng(drw("TENPO"))
                With gPara基本(3)
                    If .blnWhereFlag And (lngTENPO < .lngFrom Or lngTENPO > .lngTo) Then Continue For
                End With
                gudtOutTable_1.Rows.Add(CInt(lngTENPO), CDec(drw(strKOSU)))
            Next
            gblnCancel = False
            Close()
        End Sub

        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
            gblnCancel = True
            Close()
        End Sub

    End Class

End Namespace
