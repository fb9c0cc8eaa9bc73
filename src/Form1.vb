''' <summary>
''' Form1 collects recipients typed into RichTextBox1, five lines each, and prints one label page
''' per recipient. ReadRecipients parses the box into the so() array, which the print handlers then
''' read. Button2 fills so() and opens the print preview, and it stops with a message if the box is
''' empty. BeginPrint resets page, and each PrintPage call draws so(page) over the label image and
''' advances page. Form1_Load hooks the preview dialog's toolbar so that its first button sends the
''' same pages to the printer.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Index into so() of the next recipient to draw; it is valid only while a print run is in
    ''' progress.
    ''' </summary>
    Private page As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form2.Show()
        ' Places Form2 against this form's right edge, level with its top.
        Form2.Location = New Point(Right, Top)
    End Sub

    ''' <summary>
    ''' Reads the box afresh into so(), five lines per recipient; an empty box leaves so() Nothing.
    ''' </summary>
    Friend Sub ReadRecipients()
        so = Nothing
        If RichTextBox1.Text.Trim() = "" Then Return
        ' The four extra line feeds pad a short last record so that every index read below exists.
        ' For example, ten lines become fourteen parts, and 14 \ 5 = 2 recipients. Three lines
        ' become seven parts, which gives one recipient with empty name and phone.
        Dim lines() As String = (RichTextBox1.Text.TrimEnd() & New String(ControlChars.Lf, 4)).Split(ControlChars.Lf)
        ReDim so(lines.Length \ 5 - 1)
        For i As Integer = 0 To UBound(so)
            ' Appending "--" guarantees at least three parts. A phone of "0123" yields "0123", ""
            ' and "". FormKC turns full-width digits and dashes into half-width ones before the
            ' split.
            Dim tel() As String = (lines(i * 5 + 4).Normalize(NormalizationForm.FormKC) & "--").Split("-"c)
            so(i).yuu = lines(i * 5).Normalize(NormalizationForm.FormKC)
            ' The address and name lines are kept exactly as typed; only the postcode and phone
            ' are normalized.
            so(i).add1 = lines(i * 5 + 1)
            so(i).add2 = lines(i * 5 + 2)
            so(i).name = lines(i * 5 + 3)
            so(i).tel1 = tel(0)
            so(i).tel2 = tel(1)
            so(i).tel3 = tel(2)
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ReadRecipients()
        If so Is Nothing Then
            MsgBox("宛先がありません。", MsgBoxStyle.Exclamation)
            Return
        End If
        PrintPreviewDialog1.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Mono's preview toolbar only logs its print button and leaves its preview controller on the
    ''' document, so that button prints the document to the printer here.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each c As Control In PrintPreviewDialog1.Controls
            If TypeOf c Is ToolBar Then AddHandler CType(c, ToolBar).ButtonClick, AddressOf PreviewToolBar_ButtonClick
        Next
    End Sub

    Private Sub PreviewToolBar_ButtonClick(ByVal sender As System.Object, ByVal e As ToolBarButtonClickEventArgs)
        ' Only the toolbar's first button triggers printing. The others keep their normal
        ' behavior.
        If e.Button IsNot sender.Buttons(0) Then Return
        ' Replacing the document's controller makes Print send pages to the printer instead of
        ' into preview images.
        PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Each run, whether preview or print, must start at the first recipient; otherwise a
        ' second run would index past the end of so().
        page = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim x As Integer = e.MarginBounds.Left
        Dim y As Integer = e.MarginBounds.Top
        ' Requires so() to hold at least one entry, which Button2 checks before any preview.
        Dim d As data = so(page)
        Using label As Bitmap = My.Resources.okurijyou, f As New Font(Font.FontFamily, 14)
            ' The label is drawn at its own pixel size from the top-left margin, and each text
            ' offset below is relative to that corner.
            e.Graphics.DrawImage(label, x, y, label.Width, label.Height)
            e.Graphics.DrawString(d.yuu, f, Brushes.Black, x + 40, y + 40)
            e.Graphics.DrawString(d.add1, f, Brushes.Black, x + 40, y + 90)
            e.Graphics.DrawString(d.add2, f, Brushes.Black, x + 40, y + 140)
            e.Graphics.DrawString(d.name, f, Brushes.Black, x + 40, y + 210)
            e.Graphics.DrawString(d.tel1 & "-" & d.tel2 & "-" & d.tel3, f, Brushes.Black, x + 40, y + 300)
        End Using
        page += 1
        ' With two recipients, UBound is 1. After the first page, page is 1 and more pages follow.
        ' After the second, page is 2 and printing stops.
        e.HasMorePages = page <= UBound(so)
    End Sub
End Class
