'====================================================================
' MT0732 印刷フォーム
'　取り込んだ画面イメージ（ScreenImage.bmp）を gintPrintType により
'　1:プレビュー表示　2:プリンター gstrPrinterNm へ印刷　3:PDF 書出し する。
'====================================================================
Public Class mFrmRptPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Raw bytes of the screen image, read once in Load; they feed both the Bitmap for printing and
    ''' preview and a fresh stream for the PDF, so every output comes from the same file contents.
    ''' </summary>
    Private mbytImage() As Byte                 '画面イメージ（BMP）
    Private mbmpImage As Bitmap
    ''' <summary>
    ''' WithEvents lets mdocPrint_PrintPage handle PrintPage, which runs for both the preview
    ''' control and Print().
    ''' </summary>
    Private WithEvents mdocPrint As New Printing.PrintDocument
    Private ppcPreview As New PrintPreviewControl

    Public Sub New()
        Text = gstrPGMID & " 印刷プレビュー"
        ClientSize = New Size(1000, 720)
        StartPosition = FormStartPosition.CenterScreen
        ppcPreview.Name = "ppcPreview"
        ppcPreview.Dock = DockStyle.Fill
        Controls.Add(ppcPreview)
    End Sub

    '********************************************************************
    '　Mono は閉じた後に呼び出し元の画面のどの部品にもフォーカスを戻さないので、
    '　Windows と同じく開く前にフォーカスのあった部品へ戻す
    '********************************************************************
    Public Shadows Function ShowDialog() As DialogResult
        ' Form.ActiveForm is read before MyBase.ShowDialog, while the caller is still the active
        ' form; if no form is active, no focus is restored.
        Dim ctlFocus As Control = If(Form.ActiveForm Is Nothing, Nothing, Form.ActiveForm.ActiveControl)
        ShowDialog = MyBase.ShowDialog()
        If ctlFocus IsNot Nothing Then ctlFocus.Focus()
    End Function

    Private Sub mFrmRptPrint_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        '画面イメージ読込（subScreenImage_Get と同じ場所）
        If gobjCommDB.gintSYS_TYPE = 0 Then
            ' The path is relative to the current directory, and ReadAllBytes throws from Load if
            ' the file is missing.
            mbytImage = IO.File.ReadAllBytes("ScreenImage.bmp")
        Else
            mbytImage = IO.File.ReadAllBytes("LOCALUSER\" & gobjCommDB.gstrUSER_ID & "\ScreenImage.bmp")
        End If
        ' The MemoryStream is left open because a GDI+ Bitmap built from a stream needs that
        ' stream for its whole lifetime.
        mbmpImage = New Bitmap(New IO.MemoryStream(mbytImage))
        mdocPrint.DocumentName = gstrPGMID & gHeaderTitle
        mdocPrint.PrinterSettings.PrinterName = gstrPrinterNm
        ' With Landscape set, the MarginBounds passed to PrintPage describe the landscape page.
        mdocPrint.DefaultPageSettings.Landscape = True

        Select Case gintPrintType
            Case 1      'プレビュー
                ppcPreview.Document = mdocPrint
            Case 2      '即印字
                ' For cases 2 and 3, Close inside Load ends the dialog as soon as the output is
                ' done, so the form never stays on screen.
                mdocPrint.Print()
                Close()
            Case 3      'PDF
                ' The PDF goes to gobjCommDB.mstrCSV_Write_File_Name, so the caller must fill that
                ' path before opening this form.
                subPDF_Write()
                Close()
        End Select
    End Sub

    '画面イメージと印刷ドキュメントはフォームの破棄時に解放
    Private Sub mFrmRptPrint_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        ' The null check covers a Load that failed before mbmpImage was assigned.
        mbmpImage?.Dispose()
        mdocPrint.Dispose()
    End Sub

    '********************************************************************
    '　ページ印刷（用紙の余白内に縦横比を保って拡大縮小）
    '********************************************************************
    Private Sub mdocPrint_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles mdocPrint.PrintPage
        ' The smaller ratio fits both sides: for margins of 900×650 and an image of 1200×800, the
        ' ratios are 0.75 and 0.8125, so the image is drawn at 0.75 as 900×600.
        Dim sngRate As Single = Math.Min(e.MarginBounds.Width / mbmpImage.Width, e.MarginBounds.Height / mbmpImage.Height)
        e.Graphics.DrawImage(mbmpImage, e.MarginBounds.Left, e.MarginBounds.Top, mbmpImage.Width * sngRate, mbmpImage.Height * sngRate)
        e.HasMorePages = False
    End Sub

    '********************************************************************
    '　PDF 書出し（A4 横、余白 10mm 内に縦横比を保って配置）
    '********************************************************************
    Private Sub subPDF_Write()
        Using pdfDoc As New PdfSharp.Pdf.PdfDocument
            Dim pdfPage As PdfSharp.Pdf.PdfPage = pdfDoc.AddPage()
            pdfPage.Size = PdfSharp.PageSize.A4
            pdfPage.Orientation = PdfSharp.PageOrientation.Landscape
            Using xgrGraphics As PdfSharp.Drawing.XGraphics = PdfSharp.Drawing.XGraphics.FromPdfPage(pdfPage)
                Using ximImage As PdfSharp.Drawing.XImage = PdfSharp.Drawing.XImage.FromStream(New IO.MemoryStream(mbytImage))
                    ' 10 mm × 72 / 25.4 ≈ 28.35 points.
                    Dim dblMargin As Double = 28.35
                    ' PixelWidth and PixelHeight are used, so the bitmap's DPI does not affect the
                    ' size. For A4 landscape at about 842×595 pt, the usable area is 785.3×538.3,
                    ' and a 1200×800 image gets min(0.654, 0.673) = 0.654.
                    Dim dblRate As Double = Math.Min((pdfPage.Width.Point - dblMargin * 2) / ximImage.PixelWidth,
                                                     (pdfPage.Height.Point - dblMargin * 2) / ximImage.PixelHeight)
                    xgrGraphics.DrawImage(ximImage, dblMargin, dblMargin, ximImage.PixelWidth * dblRate, ximImage.PixelHeight * dblRate)
                End Using
            End Using
            ' Save runs after the graphics and image Using blocks have closed, so all drawing is
            ' finished first.
            pdfDoc.Save(gobjCommDB.mstrCSV_Write_File_Name)
        End Using
    End Sub

End Class
