'====================================================================
' スタブ: 共通ライブラリ cls共通処理 のパスワード入力ダイアログ（gobjPassWord）の代替。
' OK で入力された数字を mintPassWord に返す（キャンセルは 0）。
'====================================================================
Namespace cls共通処理

    ''' <summary>
    ''' Showing the dialog clears the box and mintPassWord; OK converts with Val, so 12a gives 12
    ''' and text without leading digits gives 0.
    ''' </summary>
    Public Class frmPassWord
        Inherits Form

        Public mintPassWord As Integer           '入力パスワード

        Private WithEvents txtPassWord As New TextBox
        Private WithEvents btnOK As New Button
        Private WithEvents btnCancel As New Button

        Public Sub New()
            Text = "パスワード入力"
            ClientSize = New Size(300, 100)
            StartPosition = FormStartPosition.CenterParent
            txtPassWord.Name = "txtPassWord"
            txtPassWord.PasswordChar = "*"c
            txtPassWord.SetBounds(10, 15, 280, 24)
            btnOK.Name = "btnOK"
            btnOK.Text = "ＯＫ"
            btnOK.SetBounds(100, 55, 90, 30)
            btnCancel.Name = "btnCancel"
            btnCancel.Text = "キャンセル"
            btnCancel.SetBounds(200, 55, 90, 30)
            Controls.AddRange(New Control() {txtPassWord, btnOK, btnCancel})
            AcceptButton = btnOK
            CancelButton = btnCancel
        End Sub

        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then
                mintPassWord = 0
                txtPassWord.Text = ""
                txtPassWord.Focus()
            End If
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            mintPassWord = CInt(Val(txtPassWord.Text))
            Close()
        End Sub

        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
            mintPassWord = 0
            Close()
        End Sub

    End Class

End Namespace
