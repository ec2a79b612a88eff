'====================================================================
' スタブ: 共通ライブラリ cls共通処理 の共通 DB クラス（gobjCommDB）の代替。
' メッセージマスターの取得と、ファイル書出し先を選ぶ保存ダイアログを持つ。
'====================================================================
Namespace cls共通処理

    ''' <summary>
    ''' FncGET_MSG tries codes intFrom to intTo in order and keeps the first one found in MSG, else
    ''' empty text and False; pfcCSV_Write_Main compares the chosen name's ending with
    ''' mstrCSV_Write_Filter_Chk ignoring case, so b.PDF passes a .pdf check.
    ''' </summary>
    Public Class clsCommDB

        Public mstrMsg_1 As String = ""                  '取得メッセージ
        Public gintSYS_TYPE As Integer                   '0:端末 それ以外:利用者フォルダ（LOCALUSER）
        Public gstrUSER_ID As String = ""                '利用者ID

        '-- 書出し先（保存ダイアログ）--
        Public mstrCSV_Write_Title As String = ""
        Public mstrCSV_Write_Path As String = ""
        Public mstrCSV_Write_Name As String = ""
        Public mstrCSV_Write_Filter As String = ""
        Public mstrCSV_Write_Filter_Chk As String = ""   '必要な拡張子
        Public mstrCSV_Write_File_Name As String = ""    '選ばれたファイル名
        Public mintCSV_Write_Status As Integer           '0:選択 1:中止 2:拡張子違い 9:エラー

        '********************************************************************
        '　メッセージ取得（intFrom～intTo の最初のメッセージを mstrMsg_1 へ）
        '********************************************************************
        Public Function FncGET_MSG(ByVal intFrom As Integer, ByVal intTo As Integer) As Boolean
            mstrMsg_1 = ""
            For intCD As Integer = intFrom To intTo
                For Each drw As DataRow In fncDB_Table("MSG").Rows
                    If CInt(drw("CD")) = intCD Then
                        mstrMsg_1 = CStr(drw("NAIYO"))
                        Return True
                    End If
                Next
            Next
            Return False
        End Function

        '********************************************************************
        '　書出し先選択
        '********************************************************************
        Public Sub pfcCSV_Write_Main()
            mstrCSV_Write_File_Name = ""
            Try
                Using dlgSave As New SaveFileDialog
                    dlgSave.Title = mstrCSV_Write_Title
                    dlgSave.InitialDirectory = mstrCSV_Write_Path
                    dlgSave.FileName = mstrCSV_Write_Name
                    dlgSave.Filter = mstrCSV_Write_Filter
                    If dlgSave.ShowDialog() <> DialogResult.OK Then
                        mintCSV_Write_Status = 1
                    Else
                        mstrCSV_Write_File_Name = dlgSave.FileName
                        If mstrCSV_Write_File_Name.ToUpper.EndsWith(mstrCSV_Write_Filter_Chk.ToUpper) Then
                            mintCSV_Write_Status = 0
                        Else
                            mintCSV_Write_Status = 2
                        End If
                    End If
                End Using
            Catch ex As Exception
                mintCSV_Write_Status = 9
            End Try
        End Sub

    End Class

End Namespace
