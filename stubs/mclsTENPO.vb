'====================================================================
' スタブ: 共通ライブラリ clsTENPO（店舗マスター取得）の代替。
' 会社 mintKAISYA の店舗をコード順に、渡された表の CD・NM へ追加する。
'====================================================================
Namespace clsTENPO

    ''' <summary>
    ''' Returns True when the table has rows afterward, including earlier ones.
    ''' </summary>
    Public Class mclsTENPO

        Public mintKAISYA As Integer         '会社コード

        '********************************************************************
        '　店舗一覧取得（True:1 件以上）
        '********************************************************************
        Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
            For Each drw As DataRow In cls共通処理.mdlDB.fncMaster_Get(3, mintKAISYA)
                Dim drwNew As DataRow = dtbTable.NewRow
                drwNew("CD") = CInt(drw("CD"))
                drwNew("NM") = CStr(drw("NM"))
                dtbTable.Rows.Add(drwNew)
            Next
            fncSQL_DataTable_Index_Get = dtbTable.Rows.Count > 0
        End Function

    End Class

End Namespace
