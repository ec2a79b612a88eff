'====================================================================
' テスト用：ModMT0732_Main.Main で起動した画面を、X の実キー・実クリック（xdotool）で操作し、
' 画面の状態を UI スレッド上で読む。
'====================================================================
Public Class 起動画面
    Implements IDisposable

    ''' <summary>
    ''' The constructor rewrites this shared INI file and Dispose writes mstrINI元 back.
    ''' </summary>
    Private Shared ReadOnly mstrINI As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "INI", "MT0732.ini")
    Private mstrINI元 As String
    Private mthrUI As Threading.Thread
    ''' <summary>
    ''' Set by subUI例外; 待つ and Dispose rethrow it wrapped.
    ''' </summary>
    Private mexUI As Exception
    Private mfrm As MT0732.mFrmMT0732

    '/// <summary>起動された主画面（ハンドル作成後）</summary>
    Public ReadOnly Property frm As MT0732.mFrmMT0732
        Get
            ' Found by polling off the UI thread, because Invoke needs a handle first; the last
            ' such form with a handle is cached.
            If mfrm Is Nothing Then mfrm = 待つ(Function() Application.OpenForms.OfType(Of MT0732.mFrmMT0732).LastOrDefault(Function(f) f.IsHandleCreated), False)
            Return mfrm
        End Get
    End Property

    '/// <summary>端末設定（"担当者=99" など）を変えて起動する</summary>
    Public Sub New(ByVal ParamArray 設定() As String)
        mstrINI元 = IO.File.ReadAllText(mstrINI)
        Dim strINI As String = mstrINI元
        For Each strSet As String In 設定
            Dim strKey As String = strSet.Split("="c)(0)
            ' Multiline mode replaces the whole line starting with the key, e.g. "担当者=99" replaces
            ' the line starting "担当者="; a key absent from the file changes nothing.
            strINI = Text.RegularExpressions.Regex.Replace(strINI, "(?m)^" & strKey & "=.*$", strSet)
        Next
        ' Written before the thread starts, so Main reads the changed settings.
        IO.File.WriteAllText(mstrINI, strINI)
        mthrUI = New Threading.Thread(
            Sub()
                Try
                    ' ThreadException catches errors raised in event handlers, and the Catch
                    ' catches errors thrown out of Main itself.
                    AddHandler Application.ThreadException, Sub(s, e) subUI例外(e.Exception)
                    MT0732.ModMT0732_Main.Main()
                Catch ex As Exception
                    subUI例外(ex)
                End Try
            End Sub)
        ' WinForms needs STA, and a background thread cannot keep the test process alive.
        mthrUI.SetApartmentState(Threading.ApartmentState.STA)
        mthrUI.IsBackground = True
        mthrUI.Start()
        'ヘッダーが表示されるか、メッセージが出るまで待つ
        待つ(Function() frm.Controls.Find("lblHP_NAME0", True)(0).Text <> "" Or
                       Application.OpenForms.Cast(Of Form).Any(Function(f) f.Visible And f.GetType.Name = "MessageBoxForm"))
        'キーが届くよう、ウィンドウがアクティブになるのを待つ（届かなくても続ける）
        For intI As Integer = 1 To 30
            ' Up to 30 tries 100 ms apart, about 3 seconds.
            If 値(Function() Form.ActiveForm IsNot Nothing) Then Exit For
            Threading.Thread.Sleep(100)
        Next
    End Sub

    '/// <summary>画面の例外を記録する（画面を閉じた後のものは除く）</summary>
    Private Sub subUI例外(ByVal ex As Exception)
        ' Errors before the main form is found are kept, and errors after it is disposed are
        ' dropped.
        If mfrm Is Nothing OrElse Not mfrm.IsDisposed Then mexUI = ex
    End Sub

    '/// <summary>UI スレッドで値を読む</summary>
    Public Function 値(Of T)(ByVal 取得 As Func(Of T)) As T
        ' Invoke runs the function on the UI thread and returns its result.
        Return DirectCast(frm.Invoke(取得), T)
    End Function

    '/// <summary>取得が Nothing／False 以外を返すまで待つ</summary>
    Public Function 待つ(Of T)(ByVal 取得 As Func(Of T), Optional ByVal blnUI As Boolean = True) As T
        ' 100 tries 100 ms apart give about 10 seconds, plus the time each call takes.
        For intI As Integer = 1 To 100
            ' Checked on each try, so a UI failure surfaces at once instead of as a timeout.
            If mexUI IsNot Nothing Then Throw New Exception("画面で例外", mexUI)
            Dim objValue As T = Nothing
            Try
                ' InvalidOperationException, e.g. while no handle exists yet, counts as not ready.
                objValue = If(blnUI, 値(取得), 取得())
            Catch ex As InvalidOperationException
            End Try
            ' Nothing and False mean not ready; any other value ends the wait and is returned.
            If objValue IsNot Nothing AndAlso Not objValue.Equals(False) Then Return objValue
            Threading.Thread.Sleep(100)
        Next
        Throw New TimeoutException("待ち時間切れ")
    End Function

    '/// <summary>表示中のダイアログ（型名で）</summary>
    Public Function ダイアログ(ByVal strType As String) As Form
        ' LastOrDefault picks the latest visible form of that type name and returns Nothing until
        ' one appears, so 待つ keeps polling.
        Return 待つ(Function() Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible And f.GetType.Name = strType))
    End Function

    Public Function ダイアログ有(ByVal strType As String) As Boolean
        ' Unlike ダイアログ this checks once and does not wait.
        Return 値(Function() Application.OpenForms.Cast(Of Form).Any(Function(f) f.Visible And f.GetType.Name = strType))
    End Function

    '/// <summary>メッセージボックスの文を読み、Enter で閉じる</summary>
    Public Function メッセージ() As String
        Dim frmMsg As Form = ダイアログ("MessageBoxForm")
        ' The text is read through reflection from the MessageBoxForm's non-public msgbox_text
        ' field.
        Dim strMsg As String = 値(Function() CStr(frmMsg.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frmMsg)))
        'まだフォーカスが無く Enter が届かなかったときは押し直す
        For intI As Integer = 1 To 5
            キー("Return")
            Try
                ' Invoke on a closed form throws, which the Catch also treats as closed.
                If Not CBool(frmMsg.Invoke(New Func(Of Boolean)(Function() frmMsg.Visible))) Then Exit For
            Catch ex As Exception                      'メッセージが閉じた
                Exit For
            End Try
        Next
        Return strMsg
    End Function

    '/// <summary>名前で部品を探す（子の部品も）</summary>
    Public Function 部品(ByVal strName As String, Optional ByVal ctlParent As Control = Nothing) As Control
        ' Find searches child controls too, defaulting to the main form; a missing name throws on
        ' index 0.
        Return 値(Function() If(ctlParent, frm).Controls.Find(strName, True)(0))
    End Function

    Public Function 文(ByVal strName As String, Optional ByVal ctlParent As Control = Nothing) As String
        Dim ctl As Control = 部品(strName, ctlParent)
        Return 値(Function() ctl.Text)
    End Function

    '/// <summary>実キー入力（xdotool の名前、空白区切り）</summary>
    Public Sub キー(ByVal strKeys As String)
        ' Space-separated key names go in one call with 60 ms between keys.
        xdotool("key --delay 60 " & strKeys)
    End Sub

    Public Sub 入力(ByVal strText As String)
        xdotool("type --delay 60 " & strText)
    End Sub

    '/// <summary>フォーカスのある欄の内容を打ち替える</summary>
    Public Sub 打替(ByVal strText As String)
        '起動直後などでキーが届かなかったときは打ち直す
        For intI As Integer = 1 To 3
            キー("End BackSpace BackSpace BackSpace BackSpace BackSpace")
            ' An empty text only clears, so five BackSpaces empty up to five characters.
            If strText <> "" Then 入力(strText)
            ' Retries at most 3 times until the focused control shows the text.
            If 値(Function() frm.ActiveControl.Text) = strText Then Exit For
        Next
    End Sub

    '/// <summary>店舗範囲を入れて F12 を押す（From に入力中から）</summary>
    Public Sub 範囲検索(ByVal strFrom As String, ByVal strTo As String)
        打替(strFrom)
        キー("Tab")
        打替(strTo)
        キー("shift+Tab")
        キー("F12")
    End Sub

    '/// <summary>キー表示位置 n（1～12）の見出し・名称と、無効表示か</summary>
    Public Function キー表示(ByVal intI As Integer) As String
        Dim lbl As Control = 部品("lblFP_KEY" & intI)
        ' Line breaks in the caption become spaces, and a GrayText fore color adds (無効).
        Return 値(Function() lbl.Text.Replace(vbCrLf, " ") & If(lbl.ForeColor = SystemColors.GrayText, "(無効)", ""))
    End Function

    '/// <summary>部品の左上付近を実クリック</summary>
    Public Sub クリック(ByVal ctl As Control, Optional ByVal strButton As String = "click 1")
        ' Point (8, 8) of the control's client area is converted to screen coordinates.
        Dim pt As Point = 値(Function() ctl.PointToScreen(New Point(8, 8)))
        xdotool("mousemove " & pt.X & " " & pt.Y & " " & strButton)
    End Sub

    Public Sub xdotool(ByVal strArgs As String)
        ' Runs xdotool directly without the shell and waits for it to exit.
        Using prc As Process = Process.Start(New ProcessStartInfo("xdotool", strArgs) With {.UseShellExecute = False})
            prc.WaitForExit()
        End Using
        ' After the pause, a round-trip Invoke returns only once the UI thread has handled the
        ' messages queued before it; a closed form is ignored.
        Threading.Thread.Sleep(400)
        Try
            値(Function() True)
        Catch ex As InvalidOperationException      '画面が閉じた
        End Try
    End Sub

    '/// <summary>プログラムが終了したか（10 秒まで待つ）</summary>
    Public Function 終了した() As Boolean
        ' Returns True only if the UI thread ended within 10 seconds.
        Return mthrUI.Join(10000)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            'ダイアログを閉じてから主画面を閉じる
            For intI As Integer = 1 To 10
                ' Stops once the thread has ended or the main form has no handle.
                If Not mthrUI.IsAlive OrElse Not frm.IsHandleCreated Then Exit For
                Dim lstForm As List(Of Form) = 値(Function() Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible And x IsNot frm).ToList())
                If lstForm.Count = 0 Then
                    ' With no dialog left, the main form is closed asynchronously.
                    frm.BeginInvoke(New MethodInvoker(AddressOf frm.Close))
                    Exit For
                End If
                ' Otherwise the dialogs are closed and the loop checks again, up to 10 times 300
                ' ms apart.
                frm.BeginInvoke(New MethodInvoker(Sub() lstForm.ForEach(Sub(x) x.Close())))
                Threading.Thread.Sleep(300)
            Next
            '入力エラーで閉じられないときはメッセージループを終える
            If Not mthrUI.Join(5000) AndAlso frm.IsHandleCreated Then frm.BeginInvoke(New MethodInvoker(AddressOf Application.ExitThread))
            If Not mthrUI.Join(10000) Then Throw New TimeoutException("画面が終了しない")
        Finally
            ' The INI is restored whether or not the screen closed.
            IO.File.WriteAllText(mstrINI, mstrINI元)
        End Try
        ' UI errors are rethrown only after cleanup, so the INI is already restored.
        If mexUI IsNot Nothing Then Throw New Exception("画面で例外", mexUI)
    End Sub

End Class
