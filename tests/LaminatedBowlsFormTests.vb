''' <summary>
''' Drives LaminatedBowlsForm as a user would: its own controls, clicks and PrintDocument1.
''' </summary>
Public Class LaminatedBowlsFormTests
    Implements IDisposable

    Private Const DivisibilityMessage As String = "Ring width must be exactly divisible by the number of boards."
    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts from a freshly
    ''' loaded form and Dispose tears it down afterwards.
    ''' </summary>
    Private ReadOnly form As New LaminatedBowlsForm

    Public Sub New()
        ' Showing the form raises its Load event, which fills the row boxes that Rows reads.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Runs the action while a timer answers each modal form it opens with its accept button (OK);
    ''' returns a message box's text or the form's name for each.
    ''' </summary>
    Private Function Dialogs(ByVal action As Action) As String()
        ' The timer ticks repeatedly while a dialog stays open, so this list makes sure each modal
        ' form is answered once and reported once.
        Dim seen As New List(Of Form)
        ' A Windows Forms timer ticks through the UI message loop, which a modal dialog keeps
        ' pumping, so answers still arrive while action is blocked inside ShowDialog.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                ' The snapshot is taken because answering a form closes it and changes
                ' Application.OpenForms during the loop.
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If Not f.Modal OrElse seen.Contains(f) Then Continue For
                    seen.Add(f)
                    ' Setting DialogResult on a modal form closes it, so forms without an accept
                    ' button still return OK.
                    If f.AcceptButton IsNot Nothing Then f.AcceptButton.PerformClick() Else f.DialogResult = DialogResult.OK
                Next
            End Sub
        timer.Start()
        action()
        ' If action opens no modal form, nothing is seen and the result is empty, which the tests
        ' check with Assert.Empty.
        timer.Stop()
        ' Reads a non-public instance field named msgbox_text by reflection, falling back to the
        ' form's Name when its type has no such field.
        Return seen.Select(Function(f) If(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(f), f.Name)).Cast(Of String).ToArray()
    End Function

    ' The ten rows of one column, 0 the row numbers and 1 the radii: Load adds each row's number
    ' box, then its radius box.
    Private Shared Function Rows(ByVal f As LaminatedBowlsForm, ByVal column As Integer) As String()
        ' Row k's number box is control 2k and its radius box is control 2k+1, so row 3's radius
        ' is Controls(7).
        Return Enumerable.Range(0, 10).Select(Function(k) f.Panel4.Controls(2 * k + column).Text).ToArray()
    End Function

    Private Function Radii() As String()
        Return Rows(form, 1)
    End Function

    Private Function PreviewPages() As Integer
        ' The preview controller renders pages in memory without a printer, and GetPreviewPageInfo
        ' has one entry per page produced.
        Dim controller As New PreviewPrintController
        form.PrintDocument1.PrintController = controller
        form.PrintDocument1.Print()
        Return controller.GetPreviewPageInfo().Length
    End Function

    <Fact>
    Public Sub ProgramStartOpensMainFormInSingleBoardModeWithTenNumberedRows()
        Dim app As New Global.LaminatedBowls.My.MyApplication
        ' Calls the startup hook through reflection so MainForm is created as at program start,
        ' without running the message loop.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Using main As LaminatedBowlsForm = app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
            main.Show()
            Assert.True(main.SingleBoardRadioButton.Checked)
            Assert.True(main.GroupBox2.Visible)
            Assert.False(main.GroupBox1.Visible)
            Assert.Equal(Enumerable.Range(1, 10).Select(Function(n) n.ToString()), Rows(main, 0))
        End Using
    End Sub

    <Fact>
    Public Sub ModeRadioButtonsShowTheMatchingGroupBox()
        form.MultipleBoardRadioButton.PerformClick()
        Assert.True(form.GroupBox1.Visible)
        Assert.False(form.GroupBox2.Visible)
        form.SingleBoardRadioButton.PerformClick()
        Assert.True(form.GroupBox2.Visible)
        Assert.False(form.GroupBox1.Visible)
    End Sub

    <Fact>
    Public Sub CalculateGivesRingRadiiAndTableAngle()
        form.boardThickness.Text = "25"
        form.BowlDiameterTextBox.Text = "300"
        form.BowlAngleToHorizontalNumericUpDown.Value = 40
        form.CalculateButton.PerformClick()
        ' The expected radii start at half of 300 and step down by 30, about 25 mm over tan 40°;
        ' the table angle is 90 − 40.
        Assert.Equal({"150", "120", "90", "60", "30", "", "", "", "", ""}, Radii())
        Assert.Equal("50", form.TableAngleTextBox.Text)
        ' Thin boards fill the tenth row too; a small bowl at a low angle gives no radius of 0 or less.
        form.boardThickness.Text = "5"
        form.CalculateButton.PerformClick()
        ' Row ten is index 9; 150 − 9 × 6 gives 96.
        Assert.Equal("96", Radii()(9))
        form.boardThickness.Text = "25"
        form.BowlDiameterTextBox.Text = "100"
        form.BowlAngleToHorizontalNumericUpDown.Value = 20
        ' No click here: the angle change alone recalculates, leaving only the outer radius of 50.
        Assert.Equal({"50", "", "", "", "", "", "", "", "", ""}, Radii())
    End Sub

    <Fact>
    Public Sub CalculateRejectsEmptyOrTooSmallDiameter()
        For Each diameter As String In {"", "90"}
            form.BowlDiameterTextBox.Text = diameter
            Assert.StartsWith("Bowl maximum diameter may be in error", Assert.Single(Dialogs(Sub() form.CalculateButton.PerformClick())))
        Next
        ' After both rejections the radii and table angle keep the values of a form that has never
        ' calculated.
        Assert.All(Radii(), Sub(radius) Assert.Equal("", radius))
        Assert.Equal("0", form.TableAngleTextBox.Text)
    End Sub

    <Fact>
    Public Sub AngleChangeRecalculatesAndEmptiesOldRows()
        ' This relies on the form's starting values; at 30° only four rows fit, so the fifth row
        ' from the first calculation must be emptied.
        form.CalculateButton.PerformClick()
        form.BowlAngleToHorizontalNumericUpDown.Value = 30
        ' The step becomes 43, so the radii run 150, 107, 64 and 21; the table angle is 90 − 30 =
        ' 60.
        Assert.Equal({"150", "107", "64", "21", "", "", "", "", "", ""}, Radii())
        Assert.Equal("60", form.TableAngleTextBox.Text)
    End Sub

    <Fact>
    Public Sub DrawRingsDrawsBoardOneRingsOnPanel()
        form.MultipleBoardRadioButton.PerformClick()
        ' The innermost ring, 150 - 3 * 40 = 30 mm at 4 px per mm, tops out 120 px above the origin.
        Dim x As Integer = (form.Panel2.Width - 21) \ 2 + 10
        Dim y As Integer = form.Panel2.Height - 11 - 120
        Dim inkAtRingTop As Func(Of Boolean) =
            Function()
                Using picture As New Bitmap(form.Panel2.Width, form.Panel2.Height)
                    form.Panel2.DrawToBitmap(picture, New Rectangle(Point.Empty, picture.Size))
                    ' Scans five pixel rows around the expected ring top for a dark pixel,
                    ' allowing for a pixel or two of rounding.
                    Return Enumerable.Range(y - 2, 5).Any(Function(row) picture.GetPixel(x, row).GetBrightness() < 0.2)
                End Using
            End Function
        ' Before drawing, the panel has no ink where the ring would be.
        Assert.False(inkAtRingTop())
        form.DrawRingsButton.PerformClick()
        Assert.True(inkAtRingTop())
        ' A ring width of 0, or none, draws the outer ring alone.
        For Each width As String In {"0", ""}
            form.RingWidthTextBox.Text = width
            form.DrawRingsButton.PerformClick()
            Assert.False(inkAtRingTop())
        Next
    End Sub

    <Fact>
    Public Sub RingWidthOrBoardCountChangeWarnsWhenNotDivisible()
        form.MultipleBoardRadioButton.PerformClick()
        ' Each Dialogs call collects the message raised by the change; a width of 40 divides
        ' evenly, and 3 boards then no longer divide 40.
        Assert.Equal({DivisibilityMessage}, Dialogs(Sub() form.RingWidthTextBox.Text = "30"))
        Assert.Empty(Dialogs(Sub() form.RingWidthTextBox.Text = "40"))
        Assert.Equal({DivisibilityMessage}, Dialogs(Sub() form.NumberOfBoardsNumericUpDown.Value = 3))
        ' A width that is not a number raises no warning.
        Assert.Empty(Dialogs(Sub() form.RingWidthTextBox.Text = "-"))
    End Sub

    <Fact>
    Public Sub ExampleFillsItsValuesWithoutMessage()
        form.MultipleBoardRadioButton.PerformClick()
        Assert.Empty(Dialogs(Sub() form.ExampleButton.PerformClick()))
        Assert.Equal({"140", "30", "8"}, {form.MaxDiskRadiusTextBox.Text, form.RingWidthTextBox.Text, form.BoardThicknessTextBox.Text})
        Assert.Equal(3D, form.NumberOfBoardsNumericUpDown.Value)
    End Sub

    <Fact>
    Public Sub PageSetupOkMakesItsSettingsTheDocumentDefaults()
        Assert.Single(Dialogs(Sub() form.mnuSetupButton.PerformClick()))
        ' Same, not Equal: the document takes the dialog's own settings object.
        Assert.Same(form.PageSetupDialog1.PageSettings, form.PrintDocument1.DefaultPageSettings)
        Assert.Equal(39, form.PrintDocument1.DefaultPageSettings.Margins.Left)
        Assert.True(form.PrintDocument1.DefaultPageSettings.Landscape)
    End Sub

    <Fact>
    Public Sub PrintPreviewGivesOnePageForOneBoardAndOnePerBoardPlusSummaryForMany()
        Assert.Equal({"PrintPreviewDialog1"}, Dialogs(Sub() form.mnuPrintPreviewButton.PerformClick()))
        Assert.Equal(1, PreviewPages())
        form.MultipleBoardRadioButton.PerformClick()
        Assert.Equal(5, PreviewPages())
        form.RingWidthTextBox.Text = "0"
        ' The page count does not depend on the ring width.
        Assert.Equal(5, PreviewPages())
    End Sub

    <Fact>
    Public Sub PrintOkPrintsThePagesToThePrinter()
        Dim pages As Integer = 0
        ' Counts each PrintPage event raised once the print dialog is answered OK.
        AddHandler form.PrintDocument1.PrintPage, Sub() pages += 1
        form.MultipleBoardRadioButton.PerformClick()
        Assert.Single(Dialogs(Sub() form.mnuPrintButton.PerformClick()))
        Assert.Equal(5, pages)
    End Sub

    <Fact>
    Public Sub HelpShowsAboutBoxThatOkCloses()
        Assert.Equal({"AboutBox1"}, Dialogs(Sub() form.HelpButton.PerformClick()))
        ' Once OK is clicked, the about box is no longer open.
        Assert.DoesNotContain("AboutBox1", Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name))
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        form.ExitButton.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
