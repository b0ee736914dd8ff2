' Drives the real Form1 as a user would: types into its boxes, clicks its buttons, reads the boxes.
Public Class Form1Tests
    Implements IDisposable
    Private ReadOnly form As PelveNo_3._5_Ex.Form1

    Public Sub New()
        ' Fixing the culture to en-US makes currency text come out as "$1,102.50" and makes "0.05"
        ' read with a point as the decimal separator, whatever the machine's settings.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        form = New PelveNo_3._5_Ex.Form1()
        form.Show()
        ' Showing the form and pumping messages creates its handle and controls before any test
        ' finds or clicks them.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Box(name As String) As TextBox
        ' Controls.Find searches nested controls too; the first match is taken, so a misspelt name
        ' throws on the empty array.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub Click(name As String)
        DirectCast(form.Controls.Find(name, True)(0), Button).PerformClick()
        ' DoEvents runs the messages the click queued, so the form's updates land before the
        ' asserts read the boxes.
        Application.DoEvents()
    End Sub

    Private Sub Fill(investment As String, rate As String, term As String)
        Box("investmenttextbox").Text = investment
        Box("ratetextbox").Text = rate
        Box("termtextbox").Text = term
    End Sub

    Private Sub Calculate(investment As String, rate As String, term As String)
        Fill(investment, rate, term)
        Click("Calculatebutton")
    End Sub

    ' Clicks the button, which opens a modal window; returns that window's check once it is closed.
    Private Function ClickIntoModal(Of T As Form)(name As String, check As Func(Of T, Object)) As Object
        Dim result As Object = Nothing
        ' This WinForms timer ticks on the UI thread, and a modal window's own message loop keeps
        ' it ticking while Click waits inside that window.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If TypeOf open Is T AndAlso open.Modal Then
                        ' Stopping first keeps a later tick from handling the same window while
                        ' check runs.
                        timer.Stop()
                        result = check(DirectCast(open, T))
                        ' Closing the window ends its loop and lets Click return; if no modal
                        ' window opens, result stays Nothing.
                        open.Close()
                        Return
                    End If
                Next
            End Sub
        timer.Start()
        Click(name)
        timer.Dispose()
        Return result
    End Function

    <Fact>
    Public Sub CalculateShowsTheFutureValue()
        ' 1000 × 1.05² = 1102.50.
        Calculate("1000", "0.05", "2")
        Assert.Equal("$1,102.50", Box("futurevaluetextbox").Text)
    End Sub

    <Fact>
    Public Sub CalculateRejectsEachBadField()
        ' Each row spoils one field: an empty investment, a non-numeric rate, a non-numeric term
        ' and an eleven-digit term.
        For Each fields In {({"", "0.05", "2"}), ({"1000", "x", "2"}), ({"1000", "0.05", "two"}),
                            ({"1000", "0.05", "99999999999"})}
            Fill(fields(0), fields(1), fields(2))
            ' Of Form matches any modal window, so only its caption is compared.
            Dim caption = ClickIntoModal(Of Form)("Calculatebutton", Function(box) box.Text)
            Assert.Equal("Input Error", caption)
            Assert.Equal("", Box("futurevaluetextbox").Text)
        Next
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheBoxesAndKeepsTheTotals()
        Calculate("1000", "0.05", "2")
        Click("totalvaluebutton")
        ' At rate 0 the value stays 2000, so the second calculation is $2,000.00.
        Calculate("2000", "0", "1")
        Click("totaltransbutton")
        Click("Clearbutton")
        For Each name In {"investmenttextbox", "termtextbox", "ratetextbox", "totalvaluetextbox", "totaltranstextbox", "futurevaluetextbox"}
            Assert.Equal("", Box(name).Text)
        Next
        Click("totalvaluebutton")
        Click("totaltransbutton")
        ' The cleared value is not added.
        Assert.Equal("$1,102.50", Box("totalvaluetextbox").Text)
        ' Both calculations made before Clear are still counted.
        Assert.Equal("2", Box("totaltranstextbox").Text)
    End Sub

    <Fact>
    Public Sub TotalFutureValuesAddsEachCalculationOnce()
        Calculate("1000", "0.05", "2")
        Click("totalvaluebutton")
        Click("totalvaluebutton")
        Calculate("2000", "0", "1")
        Click("totalvaluebutton")
        ' 1102.50 + 2000.00 = 3102.50; the second click on the same result adds nothing.
        Assert.Equal("$3,102.50", Box("totalvaluetextbox").Text)
    End Sub

    <Fact>
    Public Sub TotalTransactionsCountsTheCalculations()
        Calculate("1000", "0.05", "2")
        Calculate("2000", "0", "1")
        Click("totaltransbutton")
        ' The count is 2 after one click of the button.
        Assert.Equal("2", Box("totaltranstextbox").Text)
    End Sub

    <Fact>
    Public Sub PrintPreviewsTheFormOnOnePage()
        ' 2500 × 1.1³ = 3327.50.
        Calculate("2500", "0.1", "3")
        Dim documentName As String = Nothing
        Dim pages = ClickIntoModal(Of PrintPreviewDialog)("Printbutton",
            Function(preview)
                documentName = preview.Document.DocumentName
                ' PreviewPrintController draws each page to an in-memory image, so
                ' GetPreviewPageInfo returns one entry per printed page.
                Dim controller As New Printing.PreviewPrintController()
                preview.Document.PrintController = controller
                preview.Document.Print()
                Return controller.GetPreviewPageInfo()
            End Function)
        Assert.Equal("document", documentName)
        Assert.Equal(1, pages.Length)
        ' The page shows the form's own image, not a blank page.
        Assert.Equal(form.BackColor.ToArgb(), DirectCast(pages(0).Image, Bitmap).GetPixel(2, 2).ToArgb())
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Click("Exitbutton")
        ' Clicking Exit leaves the form disposed.
        Assert.True(form.IsDisposed)
    End Sub
End Class
