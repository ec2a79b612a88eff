'====================================================================
' スタブ: 共通ライブラリ frmMASTER_GET（マスター検索ダイアログ）の代替。
' 会社 mintInKaisya のマスター mintInMaster（3:店舗 14:担当者）をコード順に一覧し、
' 条件 1 のフラグが立っていればコード範囲で絞る。OK で選んだ行を mlngOutCD・mstrOutNM に返す。
'====================================================================
Namespace frmMASTER_GET

    ''' <summary>
    ''' Every showing reloads the list and clears mblnOutFlag, so the out fields count only after OK
    ''' with a row selected, which a double-click also reaches; the first row starts selected, and
    ''' condition 1 bounds are inclusive. The shadowing ShowDialog takes the active form, or else
    ''' the first other visible form, as owner and focuses its active control before opening and
    ''' again after closing.
    ''' </summary>
    Public Class mfrmMASTER_GET
        Inherits Form

        Public mintInMaster As Integer           'マスター指定
        Public mintInKaisya As Integer           '会社指定
        Public mblnInCond1_Flag As Boolean       '条件1
        Public mstrInCond1_Name As String = ""
        Public mlngInCond1_From As Long
        Public mlngInCond1_To As Long
        Public mblnInCond2_Flag As Boolean       '条件2
        Public mstrInCond2_Name As String = ""
        Public mlngInCond2_From As Long
        Public mlngInCond2_To As Long
        Public mblnOutFlag As Boolean            'True:選択あり
        Public mlngOutCD As Long                 '選択コード
        Public mstrOutNM As String = ""          '選択名称

        Private WithEvents lvwMASTER As New ListView
        Private WithEvents btnOK As New Button
        Private WithEvents btnCancel As New Button

        Public Sub New()
            Text = "マスター検索"
            ClientSize = New Size(420, 420)
            StartPosition = FormStartPosition.CenterParent
            lvwMASTER.Name = "lvwMASTER"
            lvwMASTER.View = View.Details
            lvwMASTER.FullRowSelect = True
            lvwMASTER.MultiSelect = False
            lvwMASTER.HideSelection = False
            lvwMASTER.Columns.Add("コード", 100)
            lvwMASTER.Columns.Add("名称", 280)
            lvwMASTER.SetBounds(10, 10, 400, 360)
            lvwMASTER.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            btnOK.Name = "btnOK"
            btnOK.Text = "ＯＫ"
            btnOK.SetBounds(220, 380, 90, 30)
            btnCancel.Name = "btnCancel"
            btnCancel.Text = "キャンセル"
            btnCancel.SetBounds(320, 380, 90, 30)
            btnOK.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            btnCancel.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            Controls.AddRange(New Control() {lvwMASTER, btnOK, btnCancel})
            AcceptButton = btnOK
            CancelButton = btnCancel
        End Sub

        '********************************************************************
        '　表示（Windows と同じく、開くとき元の画面の入力欄にフォーカスがあり、閉じたら戻す）
        '********************************************************************
        Public Shadows Function ShowDialog() As DialogResult
            Dim frmOwner As Form = If(Form.ActiveForm, Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible And f IsNot Me))
            Dim ctlPrev As Control = If(frmOwner Is Nothing, Nothing, frmOwner.ActiveControl)
            If ctlPrev IsNot Nothing Then ctlPrev.Focus()
            ShowDialog = MyBase.ShowDialog()
            If ctlPrev IsNot Nothing Then ctlPrev.Focus()
        End Function

        '********************************************************************
        '　表示のたびに一覧を読み直す
        '********************************************************************
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Not Visible Then Exit Sub
            mblnOutFlag = False
            lvwMASTER.Items.Clear()
            For Each drw As DataRow In cls共通処理.mdlDB.fncMaster_Get(mintInMaster, mintInKaisya)
                If mblnInCond1_Flag And (CLng(drw("CD")) < mlngInCond1_From Or CLng(drw("CD")) > mlngInCond1_To) Then Continue For
                lvwMASTER.Items.Add(New ListViewItem(New String() {CStr(drw("CD")), CStr(drw("NM"))}))
            Next
            If lvwMASTER.Items.Count > 0 Then lvwMASTER.Items(0).Selected = True
            lvwMASTER.Focus()
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            If lvwMASTER.SelectedItems.Count = 0 Then Exit Sub
            mlngOutCD = CLng(lvwMASTER.SelectedItems(0).Text)
            mstrOutNM = lvwMASTER.SelectedItems(0).SubItems(1).Text
            mblnOutFlag = True
            Close()
        End Sub

        Private Sub lvwMASTER_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvwMASTER.DoubleClick
            btnOK.PerformClick()
        End Sub

        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
            mblnOutFlag = False
            Close()
        End Sub

    End Class

End Namespace
