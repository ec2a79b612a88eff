'====================================================================
' スタブ: 本システムの Oracle データベースの代替。
' 実行ファイルと同じフォルダの MT0732DB.xml（DataSet XML）を読み込み、
' 店舗・担当者・メッセージ・棚卸の各テーブルとして共通ライブラリのスタブへ渡す。
'====================================================================
Namespace cls共通処理

    ''' <summary>
    ''' The XML is read once, on first use; fncMaster_Get sorts the company's rows by CD and returns
    ''' none for masters besides 3 and 14.
    ''' </summary>
    Friend Module mdlDB

        Private mdsDB As DataSet        'データベース（初回参照時に読込）

        '********************************************************************
        '　テーブル取得
        '********************************************************************
        Friend Function fncDB_Table(ByVal strTable As String) As DataTable
            If mdsDB Is Nothing Then
                mdsDB = New DataSet
                mdsDB.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MT0732DB.xml"))
            End If
            fncDB_Table = mdsDB.Tables(strTable)
        End Function

        '********************************************************************
        '　マスター取得（会社の行をコード順に）　3:店舗 14:担当者
        '********************************************************************
        Friend Function fncMaster_Get(ByVal intMaster As Integer, ByVal intKaisya As Integer) As DataRow()
            Dim strTable As String
            Select Case intMaster
                Case 3
                    strTable = "TENPO"
                Case 14
                    strTable = "TANTO"
                Case Else
                    Return New DataRow() {}
            End Select
            Dim lstRows As New List(Of DataRow)
            For Each drw As DataRow In fncDB_Table(strTable).Rows
                If CInt(drw("KAISYA")) = intKaisya Then lstRows.Add(drw)
            Next
            lstRows.Sort(Function(a, b) CLng(a("CD")).CompareTo(CLng(b("CD"))))
            fncMaster_Get = lstRows.ToArray()
        End Function

    End Module

End Namespace
