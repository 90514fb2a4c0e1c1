' Partial form class that turns the contents of Panel1 into printed pages and PDF files, and
' handles the start-up, update and account menu commands. CaptureScreen renders Panel1 into a
' bitmap saved as data/IxtaLin_wydruk.bmp, and that file passes the image to both output paths.
' PrintPage recaptures the panel for each page it prints, and the PDF button captures once before
' building its single page. Each capture hides the panel border first and restores it afterwards,
' so the frame is not part of the image.
Imports System.Resources
Imports System.Drawing.Printing
Imports System.Reflection
Imports System.Data.OleDb
Imports GTX
Imports System.Globalization
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Threading
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports print

Partial Public Class IxtaLin
    Inherits System.Windows.Forms.Form

#Region "Misc"
    ''' <summary>
    ''' Makes a numeric string match the current culture's decimal separator, so "3.5" becomes "3,5"
    ''' under a comma culture and "3,5" becomes "3.5" under a dot culture. Any other separator
    ''' leaves the input unchanged.
    ''' </summary>
    Public Function Dc(ByVal num As String)

        'Convert Decimal separator
        If Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator = "," Then
            If num.Contains(".") Then num = num.Replace(".", ",")
        Else
            If Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator = "." Then
                If num.Contains(",") Then num = num.Replace(",", ".")
            End If
        End If

        Return num

    End Function

    Protected Overrides Function ScrollToControl(ByVal activeControl As Control) As Point
        ' Returning the current location prevents the panel from
        ' scrolling to the active control when the panel loses and regains focus
        Return Me.AutoScrollPosition
    End Function

    Private Sub CaptureScreen()
        Dim gr_dest As Graphics

        ' DisplayRectangle covers the panel's whole scrollable area, not just its visible part.
        myBmp = New Bitmap(Panel1.DisplayRectangle.Width, Panel1.DisplayRectangle.Height)
        gr_dest = Graphics.FromImage(myBmp)

        ' The bitmap's device context is passed to the panel with flags for client, non-client,
        ' child and owned-window drawing. It must be released before the bitmap is saved.
        Dim dc1 As IntPtr = gr_dest.GetHdc()
        SendMessage(Panel1.Handle, &H317, dc1, EDrawingOptions.PRF_NONCLIENT Or EDrawingOptions.PRF_CLIENT Or EDrawingOptions.PRF_CHILDREN Or EDrawingOptions.PRF_OWNED)
        gr_dest.ReleaseHdc(dc1)

        Dim scr_path As String = Application.StartupPath + "/data/"

        ' Each capture overwrites the same file, which the print and PDF paths then read back.
        myBmp.Save(scr_path & "IxtaLin_wydruk.bmp")
        gr_dest.Dispose()
        myBmp.Dispose()
        myBmp = Nothing
    End Sub

    Public Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Panel1.BorderStyle = BorderStyle.None
        CaptureScreen()
        Dim Img As Image = Image.FromFile(Application.StartupPath + "/data/" & "IxtaLin_wydruk.bmp")
        ' The image is stretched to a fixed box of 750 by 1110 at offset 70,30, whatever the
        ' panel's size.
        e.Graphics.DrawImage(Img, 70, 30, 750, 1110)
        ' Image.FromFile keeps the file locked until the image is disposed. Disposing it here lets
        ' the next capture overwrite the file.
        Img.Dispose()
        Panel1.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub PrintPreviewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles drukuj.Click
        With PrintDialog1
            .AllowCurrentPage = False
            .AllowPrintToFile = False
            .AllowSelection = False
            .AllowSomePages = False
            ' Margins are in hundredths of an inch.
            .PrinterSettings.DefaultPageSettings.Margins.Top = 0
            .PrinterSettings.DefaultPageSettings.Margins.Bottom = 0
            .PrinterSettings.DefaultPageSettings.Margins.Left = 30
            .PrinterSettings.DefaultPageSettings.Margins.Right = 0
        End With

        ' The preview renders its pages by raising PrintDocument1.PrintPage, which triggers a new
        ' capture.
        Using dlg As New CoolPrintPreviewDialog
            dlg.Document = PrintDocument1
            dlg.ShowDialog(Me)
        End Using

    End Sub


    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        Panel1.BorderStyle = BorderStyle.None
        CaptureScreen()
        Panel1.BorderStyle = BorderStyle.FixedSingle

        Cursor = Cursors.WaitCursor

        Dim Info As New Form

        Dim Label1 As Label = New Label
        Dim Instrukcja As New ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        Dim rs As ResourceSet = Instrukcja.GetResourceSet(My.Application.UICulture, True, True)

        Label1.BackColor = System.Drawing.SystemColors.Control
        Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.BorderStyle = BorderStyle.FixedSingle

        Label1.Location = New System.Drawing.Point(0, 0)

        Label1.Anchor = AnchorStyles.None
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(500, 50)
        Label1.Font = New System.Drawing.Font("Segoe UI", 16, System.Drawing.FontStyle.Regular)
        Label1.TabIndex = 0
        Label1.Text = Instrukcja.GetString("GenerowaniePDF", System.Globalization.CultureInfo.CurrentUICulture)
        Label1.TextAlign = ContentAlignment.MiddleCenter

        Label1.Visible = True

        Info.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Info.ClientSize = New System.Drawing.Size(500, 50)
        Info.ControlBox = False
        Info.Controls.Add(Label1)
        Info.Name = "Zaczekaj"
        Info.Text = "Zaczekaj."
        Info.TransparencyKey = Color.White

        Info.StartPosition = FormStartPosition.CenterScreen


        Info.Cursor = Cursors.WaitCursor
        ' Refresh paints the wait form at once, because the work that follows runs on the UI
        ' thread before control returns to the message loop.
        Info.Show()
        Info.Refresh()

        Dim pdf As PdfDocument = New PdfDocument()
        Dim scr_path As String = Application.StartupPath + "/data/"

        pdf.Pages.Add(New PdfPage())
        ' The single page keeps PdfSharp's default size. The image box of 550 by 800 at 40,30 is
        ' given in points.
        Dim xgr As XGraphics = XGraphics.FromPdfPage(pdf.Pages(0))

        Dim Pic As XImage = XImage.FromFile(scr_path & "IxtaLin_wydruk.bmp")
        xgr.DrawImage(Pic, 40, 30, 550, 800)

        System.Threading.Thread.Sleep(5000)
        Info.Close()
        Cursor = Cursors.Arrow


        Dim SaveFileDialog1 As New SaveFileDialog()
        SaveFileDialog1.Filter = "PDF File|*.pdf"
        SaveFileDialog1.FileName = "IxtaLin_wydruk"

        ' The document is saved only if the user confirms a file name.
        If SaveFileDialog1.ShowDialog().Equals(DialogResult.OK) Then
            pdf.Save(SaveFileDialog1.FileName)
            pdf.Close()
        End If

        Pic.Dispose()

    End Sub

    ''' <summary>
    ''' The STA thread is required for Windows Forms and its common dialogs.
    ''' </summary>
    <System.STAThreadAttribute()> _
 Public Shared Sub Main()
        System.Windows.Forms.Application.EnableVisualStyles()
        System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(False)
        System.Windows.Forms.Application.Run(New IxtaLin)
    End Sub


    Private Sub UpdaterOptionsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdaterOptionsMenuItem.Click
        ' Close frees this process's handle to the updater; the updater itself keeps running.
        System.Diagnostics.Process.Start(updaterModulePath, "/configure").Close()
    End Sub

    Private Sub CheckForUpdatesMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesMenuItem.Click
        System.Diagnostics.Process.Start(updaterModulePath, "/checknow").Close()
    End Sub

    Private Sub MenuItem_about_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem_about.Click
        about.Show()
    End Sub

    Private Sub MenuItem_konto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem_konto.Click
        login.Show()
    End Sub


#End Region

    Private Sub StartSilent()
        ' Waits ten seconds before starting the updater in silent mode.
        System.Threading.Thread.Sleep(10000)
        System.Diagnostics.Process.Start(updaterModulePath, "/silent").Close()
    End Sub


    ''' <summary>
    ''' Both arguments are ignored, and every read or write uses the single _formatNumber field.
    ''' </summary>
    Private Property FormatNumber(ByVal expression As Object, ByVal numDigits As Integer) As String
        Get
            Return _formatNumber
        End Get
        Set(ByVal value As String)
            _formatNumber = value
        End Set
    End Property


    Public Shared Sub RM()
        Dim resManager As New ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        ' The two True arguments create the resource set if needed and fall back to parent
        ' cultures.
        Dim rs As ResourceSet = resManager.GetResourceSet(My.Application.UICulture, True, True)

    End Sub

End Class
