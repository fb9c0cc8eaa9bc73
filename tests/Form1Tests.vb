<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ''' <summary>
    ''' Two recipients of five lines each; the second is written with full-width digits and dashes
    ''' to exercise normalization.
    ''' </summary>
    Private Const TwoRecipients As String = "123-4567" & vbLf & "見本県見本市１条西１丁目" & vbLf & "１-１" & vbLf & "山田太郎" & vbLf & "0123-45-6789" & vbLf &
        "１１１－２２２２" & vbLf & "東京都千代田区" & vbLf & "２番地" & vbLf & "鈴木花子" & vbLf & "０１２３－４５－６７８９"

    ''' <summary>
    ''' Exposes the protected OnCreateMainForm so the test can see which form application startup
    ''' creates.
    ''' </summary>
    Private Class App
        Inherits My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesForm1TheMainForm()
        Dim start As New App
        Assert.IsType(Of Form1)(start.CreateMainForm())
        Assert.True(start.SaveMySettingsOnExit)
    End Sub

    <Fact>
    Public Sub ExampleButtonOpensForm2AndItsCloseLeavesTheMainWindow()
        Using main As New Form1
            main.Show()
            main.RichTextBox1.Text = TwoRecipients
            main.Button1.PerformClick()
            ' Single also proves that exactly one Form2 is open.
            Dim help As Form2 = Application.OpenForms.OfType(Of Form2)().Single()
            Assert.True(help.Visible)
            help.Button1.PerformClick()
            ' Closing a form shown modelessly disposes it, so clicking Button1 again below must
            ' open a fresh Form2 through the default instance.
            Assert.True(help.IsDisposed)
            Assert.True(main.Visible)
            Assert.Equal(TwoRecipients, main.RichTextBox1.Text)
            main.Button1.PerformClick()
            Assert.True(Application.OpenForms.OfType(Of Form2)().Single().Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ReadingTakesFiveLinesPerRecipientInHalfWidth()
        Using main As New Form1
            main.RichTextBox1.Text = TwoRecipients
            main.ReadRecipients()
            ' An upper bound of 1 means two recipients were read.
            Assert.Equal(1, UBound(so))
            Assert.Equal("123-4567", so(0).yuu)
            ' The address line keeps its full-width digits, since only the postcode and phone are
            ' normalized.
            Assert.Equal("１-１", so(0).add2)
            Assert.Equal("111-2222", so(1).yuu)
            Assert.Equal("鈴木花子", so(1).name)
            Assert.Equal({"0123", "45", "6789"}, {so(1).tel1, so(1).tel2, so(1).tel3})
        End Using
    End Sub

    <Fact>
    Public Sub EmptyBoxLeavesSoNothing()
        Using main As New Form1
            ' Filling the box and reading it first shows that an empty read clears the earlier
            ' array rather than merely leaving it unset.
            main.RichTextBox1.Text = TwoRecipients
            main.ReadRecipients()
            main.RichTextBox1.Text = ""
            main.ReadRecipients()
            Assert.Null(so)
        End Using
    End Sub

    <Fact>
    Public Sub EveryPrintRendersOnePagePerRecipient()
        Using main As New Form1
            main.RichTextBox1.Text = TwoRecipients
            main.ReadRecipients()
            ' Printing twice on the same form checks that BeginPrint resets page between runs.
            For run As Integer = 1 To 2
                ' A preview controller renders pages to images, so the page count can be read back
                ' without a printer.
                Dim preview As New PreviewPrintController
                main.PrintDocument1.PrintController = preview
                main.PrintDocument1.Print()
                Assert.Equal(2, preview.GetPreviewPageInfo().Length)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PreviewPrintButtonPrintsEveryPageToThePrinter()
        Dim started As Date = Date.Now
        Using main As New Form1
            ' Showing the form runs Form1_Load, which attaches the toolbar handler under test.
            main.Show()
            main.RichTextBox1.Text = TwoRecipients
            main.ReadRecipients()
            ' The handler must replace this preview controller, or nothing would reach the
            ' printer.
            main.PrintDocument1.PrintController = New PreviewPrintController
            Dim bar As ToolBar = main.PrintPreviewDialog1.Controls.OfType(Of ToolBar)().Single()
            ' ButtonClick cannot be raised from outside the toolbar, so the protected
            ' OnButtonClick is invoked by reflection with the first button.
            GetType(ToolBar).GetMethod("OnButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {New ToolBarButtonClickEventArgs(bar.Buttons(0))})
        End Using
        ' The test expects printer output to appear as a PDF in the PDF folder under the user's
        ' profile.
        Dim pdfs As New IO.DirectoryInfo(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF"))
        Dim pdf As String = ""
        ' Polls every 500 ms for up to 30 seconds until the file ends with the PDF end-of-file
        ' marker.
        For wait As Integer = 1 To 60
            Threading.Thread.Sleep(500)
            pdfs.Refresh()
            ' One second of slack before the start time allows for coarse file timestamps.
            Dim printed = If(pdfs.Exists, pdfs.GetFiles("*.pdf").Where(Function(file) file.LastWriteTime >= started.AddSeconds(-1)).ToArray(), {})
            If printed.Length > 0 Then pdf = IO.File.ReadAllText(printed(0).FullName)
            If pdf.Contains("%%EOF") Then Exit For
        Next
        ' Counts page objects. "[^s]" excludes the "/Pages" tree node, so two recipients must give
        ' exactly two pages.
        Assert.Equal(2, Text.RegularExpressions.Regex.Matches(pdf, "/Type\s*/Page[^s]").Count)
    End Sub
End Class
