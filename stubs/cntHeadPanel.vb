'====================================================================
' スタブ: 共通ライブラリ cntHaedPanel（画面ヘッダーパネル）の代替。
' タイトル・プログラム名・バージョン、店舗／端末／担当者の見出しと値、
' 担当者名（またはメッセージ）を表示する。
'====================================================================
Namespace cntHaedPanel

    ''' <summary>
    ''' Ten labels placed from mintPOS show mcntHP_NAME entries 0 to 9, entry 0 in a larger bold
    ''' font; changes to the array appear only after mcntHP_Disp.
    ''' </summary>
    Public Class cntHeadPanel
        Inherits UserControl

        '/// <summary>表示項目 0:タイトル 1:プログラム名 2:バージョン 3～8:店舗・端末・担当者 9:担当者名</summary>
        Public mcntHP_NAME(9) As String

        Private mlblNAME(9) As Label

        '-- 表示位置（x, y, 幅, 高さ）--
        Private Shared ReadOnly mintPOS(,) As Integer = {
            {10, 16, 560, 36}, {580, 12, 280, 22}, {870, 12, 130, 22},
            {270, 62, 90, 24}, {360, 62, 60, 24}, {430, 62, 90, 24}, {520, 62, 40, 24},
            {570, 62, 70, 24}, {640, 62, 60, 24}, {710, 62, 290, 24}}

        Public Sub New()
            For intI As Integer = 0 To 9
                mlblNAME(intI) = New Label
                mlblNAME(intI).Name = "lblHP_NAME" & intI
                mlblNAME(intI).SetBounds(mintPOS(intI, 0), mintPOS(intI, 1), mintPOS(intI, 2), mintPOS(intI, 3))
                mlblNAME(intI).TextAlign = ContentAlignment.MiddleLeft
                mlblNAME(intI).Font = New Font("ＭＳ ゴシック", If(intI = 0, 18.0!, 12.0!), If(intI = 0, FontStyle.Bold, FontStyle.Regular))
                Controls.Add(mlblNAME(intI))
            Next
            BackColor = Color.LightSteelBlue
        End Sub

        '********************************************************************
        '　初期化
        '********************************************************************
        Public Sub mcntHP_Init()
            For intI As Integer = 0 To 9
                mcntHP_NAME(intI) = ""
            Next
            mcntHP_Disp()
        End Sub

        '********************************************************************
        '　表示
        '********************************************************************
        Public Sub mcntHP_Disp()
            For intI As Integer = 0 To 9
                mlblNAME(intI).Text = mcntHP_NAME(intI)
            Next
        End Sub

    End Class

End Namespace
