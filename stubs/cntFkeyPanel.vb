'====================================================================
' スタブ: 共通ライブラリ cntFkeyPanel（ファンクションキーパネル）の代替。
' メッセージ欄・プログレスバーと 12 個のキーを表示する。Shift 中（表示モード 2）は
' キー 13～24 を表示し、キー入力・クリックで有効なキーの番号を cntFkey_Down で通知する。
'====================================================================
Namespace cntFkeyPanel

    ''' <summary>
    ''' Twelve labels show keys 1 to 12, or 13 to 24 after cntsubFP_Disp(2), since label n shows key
    ''' n+(mode-1)*12; a key whose mcntFPintF_FUNC is off is greyed whatever its colours. The arrays
    ''' take effect only when cntsubFP_Disp is called. cntFkey_Down_Chk maps a press of 5 in mode 2
    ''' to key 17 and raises cntFkey_Down only if that key is enabled, while mouse down and up
    ''' report the mapped number without that check. The progress value is clamped to 0 to 3, so 5
    ''' shows as 3.
    ''' </summary>
    Public Class cntFkeyPanel
        Inherits UserControl

        '/// <summary>キー押下（True）／離した（False）</summary>
        Public Event cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer)
        '/// <summary>有効なキーが押された（キー番号 1～24）</summary>
        Public Event cntFkey_Down(ByVal e As Integer)

        Public mcntFPintF_FUNC(24) As Boolean        'キー有効
        Public mcntFPstrL_NAME(24) As String         'キー見出し（F1 など）
        Public mcntFPstrB_NAME(24) As String         'キー名称
        Public mcntFPcolBColor(24) As Color          '背景色
        Public mcntFPcolFColor(24) As Color          '文字色
        Public mcntFPstrMsg As String = ""           'メッセージ
        Public mcntFPintPbar(1) As Integer           '(1):プログレスバー段階 0～3

        Private mintMode As Integer = 1              '表示モード 1:キー1～12 2:キー13～24
        Private mlblKEY(12) As Label
        Private mlblMSG As Label
        Private mpbrBAR As ProgressBar

        Public Sub New()
            mlblMSG = New Label
            mlblMSG.Name = "lblFP_MSG"
            mlblMSG.SetBounds(4, 4, 800, 26)
            mlblMSG.Font = New Font("ＭＳ ゴシック", 12.0!)
            mlblMSG.ForeColor = Color.Red
            mlblMSG.TextAlign = ContentAlignment.MiddleLeft
            Controls.Add(mlblMSG)
            mpbrBAR = New ProgressBar
            mpbrBAR.SetBounds(810, 8, 190, 18)
            mpbrBAR.Maximum = 3
            Controls.Add(mpbrBAR)
            For intI As Integer = 1 To 12
                mlblKEY(intI) = New Label
                mlblKEY(intI).Name = "lblFP_KEY" & intI
                mlblKEY(intI).Tag = intI
                mlblKEY(intI).SetBounds(4 + (intI - 1) * 84, 34, 80, 60)
                mlblKEY(intI).BorderStyle = BorderStyle.Fixed3D
                mlblKEY(intI).TextAlign = ContentAlignment.MiddleCenter
                mlblKEY(intI).Font = New Font("ＭＳ ゴシック", 11.25!, FontStyle.Bold)
                AddHandler mlblKEY(intI).MouseDown, AddressOf subKEY_MouseDown
                AddHandler mlblKEY(intI).MouseUp, AddressOf subKEY_MouseUp
                AddHandler mlblKEY(intI).Click, AddressOf subKEY_Click
                Controls.Add(mlblKEY(intI))
            Next
            mcntFP_Init()
        End Sub

        '********************************************************************
        '　初期化
        '********************************************************************
        Public Sub mcntFP_Init()
            For intI As Integer = 0 To 24
                mcntFPintF_FUNC(intI) = False
                mcntFPstrL_NAME(intI) = ""
                mcntFPstrB_NAME(intI) = ""
                mcntFPcolBColor(intI) = SystemColors.Control
                mcntFPcolFColor(intI) = Color.Black
            Next
            mcntFPstrMsg = ""
            mcntFPintPbar(1) = 0
            cntsubFP_Disp(1)
            cntsubFP_Disp(5)
            cntsubFP_Disp(6)
        End Sub

        '********************************************************************
        '　表示　1:キー1～12 2:キー13～24 5:メッセージ 6:プログレスバー
        '********************************************************************
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            Select Case intMode
                Case 1, 2
                    mintMode = intMode
                    For intI As Integer = 1 To 12
                        Dim intKey As Integer = intI + (intMode - 1) * 12
                        mlblKEY(intI).Text = mcntFPstrL_NAME(intKey) & vbCrLf & mcntFPstrB_NAME(intKey)
                        If mcntFPintF_FUNC(intKey) Then
                            mlblKEY(intI).BackColor = mcntFPcolBColor(intKey)
                            mlblKEY(intI).ForeColor = mcntFPcolFColor(intKey)
                        Else
                            mlblKEY(intI).BackColor = SystemColors.Control
                            mlblKEY(intI).ForeColor = SystemColors.GrayText
                        End If
                    Next
                Case 5
                    mlblMSG.Text = mcntFPstrMsg
                Case 6
                    mpbrBAR.Value = Math.Max(0, Math.Min(mcntFPintPbar(1), mpbrBAR.Maximum))
            End Select
            Refresh()
        End Sub

        '********************************************************************
        '　キー押下チェック（intI:押された F1～F12、モード 2 では 13～24 を表す）
        '********************************************************************
        Public Sub cntFkey_Down_Chk(ByVal intI As Integer)
            Dim intKey As Integer = intI
            If mintMode = 2 And intI <= 12 Then intKey = intI + 12
            If intKey >= 1 And intKey <= 24 Then
                If mcntFPintF_FUNC(intKey) Then RaiseEvent cntFkey_Down(intKey)
            End If
        End Sub

        Private Sub subKEY_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
            RaiseEvent cntFkey_Mouse(True, CInt(DirectCast(sender, Label).Tag) + (mintMode - 1) * 12)
        End Sub

        Private Sub subKEY_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
            RaiseEvent cntFkey_Mouse(False, CInt(DirectCast(sender, Label).Tag) + (mintMode - 1) * 12)
        End Sub

        Private Sub subKEY_Click(ByVal sender As Object, ByVal e As EventArgs)
            cntFkey_Down_Chk(CInt(DirectCast(sender, Label).Tag))
        End Sub

    End Class

End Namespace
