' Form5 puts sixteen text values, rText1 to rText16, into its rich text boxes when first shown,
' prints an image of itself, then closes. PrintForm captures the client area into the shared
' memoryImage field and starts a print job. The PrintPage handler draws that field, so the capture
' has to happen before Print is called.
Imports System
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic
Imports System.Runtime.InteropServices
Public Class Form5
    ''' <summary>
    ''' Holds the capture only while PrintForm runs; it is disposed once Print returns.
    ''' </summary>
    Private memoryImage As Bitmap
    ''' <summary>
    ''' Raster operation that makes BitBlt copy source pixels straight onto the destination.
    ''' </summary>
    Private Const SRCCOPY As Int32 = 13369376
    Private Declare Function BitBlt Lib "gdi32.dll" _
  (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, _
  ByVal nYDest As Integer, ByVal nWidth As Integer, _
  ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, _
  ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
  ByVal dwRop As Int32) As Boolean
    ''' <summary>
    ''' PrintDocument.Print raises PrintPage before it returns, which is why the image can be
    ''' disposed right afterwards.
    ''' </summary>
    Public Sub PrintForm(ByVal frm As Form)
        '画面全体のイメージをメモリに取り込む
        memoryImage = CaptureControl(frm)
        Dim pd As New PrintDocument
        '用紙の向きを横にする
        pd.DefaultPageSettings.Landscape = True
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage
        pd.Print()
        'イメージを解放
        memoryImage.Dispose()
    End Sub
    ''' <summary>
    ''' Copies only the client area from its origin, sized by ClientRectangle; the caller owns and
    ''' disposes the returned bitmap.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        'コントロールのGraphicsオブジェクトを作成
        Dim g As Graphics = ctrl.CreateGraphics
        '描画するBitmapオブジェクトを作成
        Dim canvas As New Bitmap(ctrl.ClientRectangle.Width, _
            ctrl.ClientRectangle.Height, g)
        'ImageオブジェクトのGraphicsオブジェクトを作成
        Dim memg As Graphics = Graphics.FromImage(canvas)
        'デバイスコンテキストのハンドルを取得
        Dim dc1 As IntPtr = g.GetHdc
        ' Both device contexts stay open during the copy, and each must be released before its
        ' Graphics is disposed.
        Dim dc2 As IntPtr = memg.GetHdc
        'Bitmapに描画
        BitBlt(dc2, 0, 0, canvas.Width, canvas.Height, _
            dc1, 0, 0, SRCCOPY)
        'ハンドルを解放する
        g.ReleaseHdc(dc1)
        memg.ReleaseHdc(dc2)
        'リソースを解放する
        memg.Dispose()
        g.Dispose()
        Return canvas
    End Function
    ''' <summary>
    ''' Draws the capture unscaled at the page origin, and HasMorePages stays false, so the job is
    ''' one page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        'メモリに保存されているイメージをプリンタに渡す
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub

    Private Sub Form5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    
    Private Sub Form5_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        RichTextBox1.Text = rText1
        RichTextBox2.Text = rText2
        RichTextBox3.Text = rText3
        RichTextBox4.Text = rText4
        RichTextBox5.Text = rText5
        RichTextBox6.Text = rText6
        RichTextBox7.Text = rText7
        RichTextBox8.Text = rText8
        RichTextBox9.Text = rText9
        RichTextBox10.Text = rText10
        RichTextBox11.Text = rText11
        RichTextBox12.Text = rText12
        RichTextBox13.Text = rText13
        RichTextBox14.Text = rText14
        RichTextBox15.Text = rText15
        RichTextBox16.Text = rText16
        'このフォームを印刷する
        Me.Refresh()
        Application.DoEvents()
        ' The capture copies pixels from the screen, so the Refresh and DoEvents above must let the
        ' boxes paint the new text first, and the window must stay uncovered until the copy is done.
        Me.PrintForm(Me)
        ' The form closes straight after printing, so it is only ever used for this one printout.
        Close()
    End Sub
End Class
