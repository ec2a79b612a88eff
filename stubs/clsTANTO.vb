'====================================================================
' スタブ: 共通ライブラリ cls共通処理 の担当者クラス（gobjtanto）の代替。
' 会社 mintKAISYA・担当者 mlngCD を担当者マスターで調べ、名称・パスワード・レベルを返す。
'====================================================================
Namespace cls共通処理

    ''' <summary>
    ''' Looks up mlngCD among company mintKAISYA's staff rows; with no match, name, password and
    ''' level are cleared.
    ''' </summary>
    Public Class clsTANTO

        Public mintKAISYA As Integer             '会社コード
        Public mlngCD As Long                    '担当者コード
        Public mstrTANTO_Name As String = ""     '担当者名
        Public mintPassWord As Integer           'パスワード（0:なし）
        Public mintLevel As Integer              '担当レベル

        '********************************************************************
        '　担当者チェック（True:登録あり）
        '********************************************************************
        Public Function fncTANTO_Check() As Boolean
            For Each drw As DataRow In fncMaster_Get(14, mintKAISYA)
                If CLng(drw("CD")) = mlngCD Then
                    mstrTANTO_Name = CStr(drw("NM"))
                    mintPassWord = CInt(drw("PASSWORD"))
                    mintLevel = CInt(drw("LEVEL"))
                    Return True
                End If
            Next
            mstrTANTO_Name = ""
            mintPassWord = 0
            mintLevel = 0
            Return False
        End Function

    End Class

End Namespace
