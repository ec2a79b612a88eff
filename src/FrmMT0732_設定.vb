'====================================================================
' MT0732 ファンクションキーマニュアル
'　ファンクションキーパネル（gcntFP）の名称のあるキーを一覧表示する。
'====================================================================
Public Class FrmMT0732_設定
    Inherits System.Windows.Forms.Form

    Private lstKEY As New ListBox
    Private WithEvents btnClose As New Button

    Public Sub New()
        ' gstrPGMID comes from ModMT0732_Main, where it starts as "MT0732", so the title reads
        ' "MT0732 ファンクションキー説明" unless that global is changed first.
        Text = gstrPGMID & " ファンクションキー説明"
        ClientSize = New Size(360, 400)
        StartPosition = FormStartPosition.CenterParent
        lstKEY.Name = "lstKEY"
        lstKEY.Font = New Font("ＭＳ ゴシック", 12.0!)
        lstKEY.SetBounds(10, 10, 340, 340)
        btnClose.Name = "btnClose"
        btnClose.Text = "閉じる"
        btnClose.SetBounds(260, 360, 90, 30)
        Controls.AddRange(New Control() {lstKEY, btnClose})
        ' Pressing Esc raises btnClose's Click, so Esc closes the dialog through the same handler.
        CancelButton = btnClose
    End Sub

    Private Sub FrmMT0732_設定_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'キー 13～24 は Shift と同時に押すキー
        For intI As Integer = 1 To 24
            ' Keys with an empty B_NAME are left out. For 17, the line is "Shift+", then the
            ' trimmed L_NAME(17), a full-width space and B_NAME(17). gcntFP must already be set by
            ' the main form's function-key handler.
            If gcntFP.mcntFPstrB_NAME(intI) <> "" Then
                lstKEY.Items.Add(If(intI > 12, "Shift+", "") & Trim(gcntFP.mcntFPstrL_NAME(intI)) & "　" & gcntFP.mcntFPstrB_NAME(intI))
            End If
        Next
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Close()
    End Sub

End Class
