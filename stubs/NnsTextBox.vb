'====================================================================
' スタブ: 共通ライブラリ NnsTextBox（入力チェック付きテキストボックス）の代替。
' MinMax では数字と制御キーだけを受け付ける（マイナスは Nnsﾏｲﾅｽ、小数点は NnsDecimal のとき）。
' 離れるとき NnsExitCheck なら NnsMinValue～NnsMaxValue の範囲チェックを行い、
' 範囲外・数値以外は NnsMsg を表示して NnsErrValue を立て、フォーカスを戻す。
' このチェックはフォームの LostFocus 処理より先に行う（Validating）。Enter で次の項目へ移る。
'====================================================================
Namespace NnsTextBox

    ''' <summary>
    ''' NnsErrValue is reset on each Validating, so it reflects only the latest attempt to leave; in
    ''' MinMax with NnsExitCheck set, empty text passes and the bounds are inclusive, so with 1 to 7
    ''' the text 7 passes and 8 is rejected with NnsMsg.
    ''' </summary>
    Public Class NnsTextBox
        Inherits TextBox

        Public Enum CHAR_MODE
            None
        End Enum

        Public Enum USE_MODE
            None
            MinMax
        End Enum

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean = True
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        '********************************************************************
        '　範囲チェック（離れるとき、フォームの LostFocus より先。エラーなら離さない）
        '********************************************************************
        Protected Overrides Sub OnValidating(ByVal e As ComponentModel.CancelEventArgs)
            NnsErrValue = False
            If NnsExitCheck And NnsMode = USE_MODE.MinMax And Text <> "" Then
                Dim decValue As Decimal
                If Not Decimal.TryParse(Text, decValue) OrElse decValue < NnsMinValue OrElse decValue > NnsMaxValue Then
                    NnsErrValue = True
                    e.Cancel = True
                    MessageBox.Show(NnsMsg)
                End If
            End If
            MyBase.OnValidating(e)
        End Sub

        '********************************************************************
        '　MinMax では数字と制御キー以外の文字を受け付けない
        '********************************************************************
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If NnsMode = USE_MODE.MinMax And Not ((e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or Char.IsControl(e.KeyChar) Or
                                                  (e.KeyChar = "-"c And Nnsﾏｲﾅｽ) Or (e.KeyChar = "."c And NnsDecimal > 0)) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

        '********************************************************************
        '　Enter で次の項目へ
        '********************************************************************
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter And NnsNextFocus Then
                Parent.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

    End Class

End Namespace
