Imports System.Drawing.Printing

''' <summary>
''' One form serves both modes. The multiple-board group draws rings on Panel2 and prints one page
''' per board plus a summary. The single-board group computes radii into tbR and prints one page.
''' All lengths are entered in millimetres.
''' </summary>
Public Class LaminatedBowlsForm

    ''' <summary>
    ''' Converts millimetres to hundredths of an inch (100 / 25.4). Print graphics and page margins
    ''' are both measured in hundredths of an inch.
    ''' </summary>
    Private cvtFactor As Single = 3.937
    Private DrawCnt As Integer = 0
    Private numberOfBoards As Integer = 0
    Private RingWidth As Single = 0
    Private MaxDiskRadius As Single = 0
    Private NumRings As Integer = 0
    Private ignoreError As Boolean = False
    Private FormLoading As Boolean = True
    Private Idx As Integer = 0
    Private MarginLeft As Single = 10
    Private MarginRight As Single = 10
    Private MarginTop As Single = 10
    Private MarginBottom As Single = 10
    Private Landscape As Boolean = True
    Private MyBrushes As New List(Of Brush)
    Private PageNum As Integer = 0

    ''' <summary>
    ''' tb holds the row numbers and tbR the ring radii. There are ten rows to match the ten-entry
    ''' radius list.
    ''' </summary>
    Private tb(9) As TextBox
    Private tbR(9) As TextBox

    Private Sub LaminatedBowlsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        PageSetupButton.Visible = False
        PreviewButton.Visible = False
        PrintButton.Visible = False

        Getbrushes()
        PrintDocument1.DefaultPageSettings.Landscape = True

        Dim a As Integer = 10
        For k As Integer = 0 To 9
            tb(k) = New TextBox
            tbR(k) = New TextBox
            tb(k).Location = New Point(10, a)
            tbR(k).Location = New Point(40, a)
            a += 24

            tb(k).Size = New Size(24, 20)
            tbR(k).Size = New Size(100, 16)
            tb(k).ReadOnly = True
            tbR(k).ReadOnly = True
            tb(k).Text = (k + 1).ToString()
            Me.Panel4.Controls.Add(tb(k))
            Me.Panel4.Controls.Add(tbR(k))

        Next
        GroupBox2.Visible = False
        ' GroupBox2 stays at the form's right edge until the single-board radio button moves it
        ' onto GroupBox1's location.
        GroupBox2.Location = New Point(Me.Width, GroupBox2.Location.Y)
        Me.GroupBox1.Width = Me.ClientSize.Width - 20
        Me.GroupBox1.Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right Or AnchorStyles.Bottom

        ' FormLoading stays True while designer values are applied, so the angle change does not
        ' calculate early. Setting Checked fires CheckedChanged on both radio buttons, which moves
        ' GroupBox2 into GroupBox1's place.
        Me.FormLoading = False
        SingleBoardRadioButton.Checked = True
    End Sub

    Private Sub NumberOfBoardsNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberOfBoardsNumericUpDown.ValueChanged

        CheckDivisibility()

    End Sub

    Private Sub RingWidthTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RingWidthTextBox.TextChanged
        CheckDivisibility()
    End Sub

    Private Sub MaxDiskRadiusTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxDiskRadiusTextBox.TextChanged

    End Sub

    Private Sub CheckDivisibility()
        If RingWidthTextBox.Text.Trim = "" Then Return

        numberOfBoards = NumberOfBoardsNumericUpDown.Value
        RingWidth = CInt(Val(RingWidthTextBox.Text))
        If numberOfBoards = 0 Then Return
        If RingWidth = 0 Then Return

        ' Protect against the possibility that the user set the ring width
        ' such that the ring width is not exactly divisible by the number of boards.
        ' (ring width divided by the number of boards must be an integer.)
        If RingWidth / numberOfBoards <> CInt(RingWidth / numberOfBoards) Then
            If ignoreError = False Then
                MsgBox("Ring width must be exactly divisible by the number of boards.", MsgBoxStyle.Information)
            End If
        End If

    End Sub

    Private Sub DrawRingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrawRingsButton.Click
        DrawCnt = DrawCnt + 1

        Panel2.Invalidate()

    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint


        Dim R As Single
        Dim RadiusP As Single

        ' Nothing is drawn until Draw Rings has been clicked at least once.
        If DrawCnt = 0 Then
            Return
        End If

        numberOfBoards = NumberOfBoardsNumericUpDown.Value
        RingWidth = CInt(Val(RingWidthTextBox.Text))
        MaxDiskRadius = CInt(Val(MaxDiskRadiusTextBox.Text))

        Dim w As Single = (Panel2.Width - 21)
        Dim h As Single = (Panel2.Height - 21)

        Dim R1 As New Rectangle(10, 10, w, h)

        '  Create pen.
        Dim greenPen As New Pen(Brushes.Green, 1)
        Dim blackPen As New Pen(Brushes.Black, 2)
        Dim redPen As New Pen(Brushes.Red, 2)

        '  Clear the panel before each picture
        e.Graphics.Clear(Panel2.BackColor)

        ' Draw rectangle.
        e.Graphics.DrawRectangle(greenPen, R1)

        '  Prevent the ring from extending upwards outside the safe rectangle R1
        e.Graphics.SetClip(R1)

        '  Set ORIGIN (0,0) AT THE CENTER of the geometry being drawn
        Dim x_Origin As Integer = w \ 2 + 10
        ' The origin sits on the bottom edge of R1, so the clip shows only the upper half of each
        ' ring.
        Dim y_Origin As Integer = CInt(h + 10)
        e.Graphics.DrawLine(redPen, x_Origin - 20, y_Origin, x_Origin + 20, y_Origin)
        e.Graphics.DrawLine(redPen, x_Origin, y_Origin - 20, x_Origin, y_Origin)

        '  Draw the rings with outermost first.
        ' Screen scale is 4 pixels per millimetre.
        R = 4
        RadiusP = MaxDiskRadius * R

        ' Create points that define ellipse.
        Dim p1 As Point
        Dim p2 As Size
        Dim rect1 As Rectangle
        ' The outer ring is always drawn. Smaller rings follow while the radius stays at least 30
        ' pixels and the ring width is positive, e.g. radius 150 and width 40 give 600, 440, 280
        ' and 120.
        Do

            p1 = New Point(CInt(x_Origin - RadiusP), CInt(y_Origin - RadiusP))
            p2 = New Size(CInt(2 * RadiusP), CInt(2 * RadiusP))
            rect1 = New Rectangle(p1, p2)
            e.Graphics.DrawEllipse(blackPen, rect1)
            RadiusP -= (R * RingWidth)


            '  Do not attempt to draw rings that will not fit within the disk. 

            ' Do NOT go outside the panel ... limit when Radius < 30.
            ' to avoid drawing outside the drawing area.
        Loop While RadiusP >= 30 AndAlso RingWidth > 0

        Dim drawBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        Dim drawFont As New System.Drawing.Font("Calibri", 12, System.Drawing.FontStyle.Bold)
        e.Graphics.DrawString("Rings for board #1 only are shown. ", drawFont, drawBrush, New Point(50, 50))
        e.Graphics.DrawString("Click Print Preview for complete drawing. ", drawFont, drawBrush, New Point(50, 70))
        greenPen.Dispose()
        blackPen.Dispose()
        redPen.Dispose()
        drawBrush.Dispose()
        drawFont.Dispose()
    End Sub

    Private Sub PageSetupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupButton.Click

    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click

    End Sub

    Private Sub PreviewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviewButton.Click

    End Sub
    Private Sub AnyErrors(ByVal Er As String)
        '  Displays error messages
        If Er.Trim.Length > 0 Then
            Beep()

            MessageBox.Show(Er & vbCrLf, "Laminated Boards", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    Private Sub DrawPage(ByVal Radius As Single, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim width As Single = (e.PageBounds.Size.Width - 21)
        Dim height As Single = (e.PageBounds.Size.Height - 41)


        Dim R1 As New Rectangle(10, 20, width, height)


        '  Create pen.
        Dim greenPen As New Pen(Brushes.Green, 1)
        Dim blackPen As New Pen(Brushes.Black, 1)
        Dim redPen As New Pen(Brushes.Red, 2)


        e.Graphics.DrawRectangle(greenPen, R1)

        '  Prevent the ring from extending upwards outside the safe rectangle R1

        e.Graphics.SetClip(R1)

        '  Set ORIGIN (0,0) AT THE CENTER of the geometry being drawn
        Dim x_Origin As Integer = width \ 2 + 10

        Dim y_Origin As Integer = height
        e.Graphics.DrawLine(redPen, x_Origin - 20, y_Origin, x_Origin + 20, y_Origin)
        e.Graphics.DrawLine(redPen, x_Origin, y_Origin - 20, x_Origin, y_Origin)



        '  Draw the rings with outermost first.

        ' Radius arrives in millimetres and is converted to print units here.
        Dim RadiP As Single = Radius * cvtFactor

        ' Create points that define ellipse.
        Dim p1 As Point
        Dim p2 As Size
        Dim rect1 As Rectangle
        NumRings = 0

        Do

            p1 = New Point(CInt(x_Origin - RadiP), CInt(y_Origin - RadiP))
            p2 = New Size(CInt(2 * RadiP), CInt(2 * RadiP))
            rect1 = New Rectangle(p1, p2)
            e.Graphics.DrawEllipse(blackPen, rect1)


            RadiP = RadiP - cvtFactor * CInt(RingWidth)


            '  Do not attempt to draw rings that will not fit within the disk. 

            ' Do NOT go outside the panel ... limit when Radius < 30.
            ' to avoid drawing outside the drawing area.
            If RadiP < 30 OrElse CInt(RingWidth) <= 0 Then Exit Do


            NumRings += 1
        Loop

        Dim drawBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        Dim drawFont As New System.Drawing.Font("Calibri", 14, System.Drawing.FontStyle.Underline)
        Dim drawFont9 As New System.Drawing.Font("Calibri", 9, System.Drawing.FontStyle.Regular)

        e.Graphics.DrawString("Rings to cut for Board: " & PageNum.ToString, drawFont, drawBrush, New Point(50, 50))


        ' The swatch uses the same brush as this board's layers on the summary page.
        e.Graphics.FillRectangle(MyBrushes.Item(PageNum - 1), 50, 90, 100, 20)
        e.Graphics.DrawString("Note: Only half the board is shown in the diagrams. " & PageNum.ToString, drawFont9, drawBrush, New Point(50, 130))

    End Sub


    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        '  Initialize page number

        PageNum = 0

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        If Me.SingleBoardRadioButton.Checked Then
            ' Page 1 only of drawing of bowl from a single board of width w

            ' Create pen.
            Dim blackPen As New Pen(Brushes.Black, 1)
            Dim greenPen As New Pen(Color.Green, 1)


            Dim drawBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
            Dim drawFont, drawFont12 As System.Drawing.Font
            Dim bH As String

            drawFont = New System.Drawing.Font("Calibri", 18, System.Drawing.FontStyle.Underline)
            e.Graphics.DrawString("Bowl From a Single Board", drawFont, drawBrush, New Point(50, 50))

            drawFont12 = New System.Drawing.Font("Calibri", 12, System.Drawing.FontStyle.Regular)
            bH = "Board thickness: " & boardThickness.Text & " mm" & vbCrLf
            Dim bD As String = "Bowl maximum diameter: " & BowlDiameterTextBox.Text & " mm" & vbCrLf

            Dim bA As String = "Angle of bowl with horizontal: " & Me.BowlAngleToHorizontalNumericUpDown.Value.ToString & " degrees" & vbCrLf
            Dim bTA As String = "Set table angle to: " & TableAngleTextBox.Text & " degrees" & vbCrLf
            ' Spacing is the step between the first two radii, e.g. 150 - 120 = 30.
            Dim ringS As String = "Spacing between rings: " & (Val(tbR(0).Text) - Val(tbR(1).Text)).ToString & vbCrLf & vbCrLf
            Dim ringR As String = "Draw rings with radius as given below (up to size of board):" & vbCrLf

            Dim ringList As String = ""
            For t As Integer = 0 To Idx
                ringList = ringList & (t + 1).ToString & ".   " & tbR(t).Text & " mm" & vbCrLf

            Next

            e.Graphics.DrawString(bH & bD & bA & bTA & ringS & ringR & ringList, drawFont12, drawBrush, New Point(50, 100))

            '  Draw half of board that is being rung and discussed.  Draw top half of board only.

            e.Graphics.DrawLine(blackPen, 50, 420, 300, 420)

            Dim startAngle As Single = -90
            Dim sweepAngle As Single = 180

            Dim x_Origin As Single = 600
            Dim y_Origin As Single = 400


            Dim ArcRadius As Single
            Dim HalfBoard, Rec As Rectangle
            Dim RecP As Point


            For j As Integer = 0 To Idx

                ' Arcs use 2 print units per millimetre of radius, so the drawing is not to scale.
                ' The page text says so and refers to the radii table.
                ArcRadius = 2 * Val(tbR(j).Text)
                RecP = New Point(CInt(x_Origin - ArcRadius), CInt(y_Origin - ArcRadius))
                Dim size1 As New Size(CInt(2 * ArcRadius), CInt(2 * ArcRadius))


                Rec = New Rectangle(RecP, size1)
                ' A start of -90 with a sweep of 180 draws the right half of each circle, matching
                ' the half board drawn beside it.
                e.Graphics.DrawArc(greenPen, Rec, startAngle, sweepAngle)
                Dim ptx As New Point(CInt(x_Origin - 20), CInt(y_Origin + ArcRadius - 10))
                e.Graphics.DrawString((j + 1).ToString, drawFont12, drawBrush, ptx)
            Next
            e.Graphics.DrawLine(blackPen, x_Origin - 10, y_Origin, x_Origin + 10, y_Origin)
            e.Graphics.DrawLine(blackPen, x_Origin, y_Origin - 10, x_Origin, y_Origin + 10)

            ArcRadius = 2 * Val(tbR(0).Text)
            ' This rectangle runs from the centre line rightwards, as wide as the outer radius and
            ' as tall as its diameter, framing the half board.
            RecP = New Point(CInt(x_Origin), CInt(y_Origin - ArcRadius))
            Dim size0 As New Size(CInt(ArcRadius), CInt(2 * ArcRadius))
            HalfBoard = New Rectangle(RecP, size0)
            e.Graphics.DrawRectangle(blackPen, HalfBoard)
            Dim yd As Single = 600
            e.Graphics.DrawString("Half Board.", drawFont, drawBrush, New Point(50, CInt(yd)))
            yd = yd + 28
            e.Graphics.DrawString("Drawing of rings NOT to scale.", drawFont12, drawBrush, New Point(50, CInt(yd)))
            yd = yd + 20
            e.Graphics.DrawString("See table of actual radii above.", drawFont12, drawBrush, New Point(50, CInt(yd)))
            yd = yd + 20
            e.Graphics.DrawString("Note: Cut outside ring first using flat band saw table.", drawFont12, drawBrush, New Point(50, CInt(yd)))
            yd = yd + 20
            e.Graphics.DrawString("Smallest ring may not be required to be cut. ", drawFont12, drawBrush, New Point(95, CInt(yd)))
            yd = yd + 20
            e.Graphics.DrawString("What size is the bowl base to be?", drawFont12, drawBrush, New Point(95, CInt(yd)))


            e.HasMorePages = False
        Else
            '  Draw the successive multiple boards

            ' Call this Sub once per page

            numberOfBoards = NumberOfBoardsNumericUpDown.Value
            RingWidth = Val(RingWidthTextBox.Text)
            MaxDiskRadius = Val(MaxDiskRadiusTextBox.Text)


            ' BeginPrint resets PageNum to 0, so every print or preview run starts at board 1.
            PageNum += 1

            '  Only go to the last page (i.e., numboards + 1 page
            '  because a summary block diagram is drawn on the last page.
            If PageNum <= numberOfBoards Then

                ' PageNum starts at 1  (page number on the drawing)

                Dim Rad As Single = MaxDiskRadius - (PageNum - 1) * (RingWidth / numberOfBoards)
                DrawPage(Rad, e)

                e.HasMorePages = True
            Else
                '  Last page has been completed; draw Summary Block Diagrams on Last Page

                Dim BoardThicknessMm As Single = Val(BoardThicknessTextBox.Text)

                ' Rounded ring count, e.g. 150 / 40 = 3.75 gives 4 rings per board; none for a width
                ' of 0.
                NumRings = If(RingWidth > 0, CInt(MaxDiskRadius / RingWidth), 0)

                Dim width As Single = (e.PageBounds.Size.Width - 21)
                Dim height As Single = (e.PageBounds.Size.Height - 41)

                '  For the last page, draw the composite laminations into a block.
                ' Create pen.

                Dim blackPen As New Pen(Brushes.Black, 1)

                Dim Width1 As Single = RingWidth * cvtFactor
                Dim x_Origin As Integer = width \ 2 + 10

                Dim yT As Single = 50
                Dim i As Integer
                Dim x1, y1, diameter1, thickness1 As Single
                Dim R1 As Rectangle
                Dim boardBrush As Brush
                Dim j As Integer


                For i = 1 To numberOfBoards

                    Dim Rad As Single = MaxDiskRadius - (i - 1) * RingWidth / numberOfBoards
                    ' yT is in millimetres like the thicknesses, so the whole offset is scaled.
                    ' Board i starts (i - 1) thicknesses below the first.
                    y1 = (yT + (i - 1) * BoardThicknessMm) * cvtFactor
                    x1 = x_Origin - (Rad * cvtFactor)
                    boardBrush = MyBrushes.Item(i - 1)

                    '  Draw the rings for each board for this last page.

                    For j = 1 To NumRings
                        diameter1 = 2 * Rad * cvtFactor

                        thickness1 = BoardThicknessMm * cvtFactor

                        R1 = New Rectangle(CInt(x1), CInt(y1), CInt(diameter1), CInt(thickness1))

                        e.Graphics.FillRectangle(boardBrush, New Rectangle(CInt(x1), CInt(y1), CInt(Width1), CInt(thickness1)))

                        ' Only the two ends of each row are filled, one ring width each. The
                        ' outline below spans the full diameter, diameter1.
                        e.Graphics.FillRectangle(boardBrush, New Rectangle(CInt(x1 + diameter1 - Width1), CInt(y1), CInt(Width1), CInt(thickness1)))


                        e.Graphics.DrawRectangle(blackPen, R1)



                        ' Moving the left edge in by one ring width matches Rad shrinking by
                        ' RingWidth below, so x1 stays at x_Origin - Rad * cvtFactor.
                        x1 += Width1
                        ' Each ring row moves down a whole stack of boards, so the rows of
                        ' different boards interleave. With 4 boards of 10 mm, board 1 rows begin
                        ' at 50, 90 and 130 mm, and board 2 rows at 60, 100 and 140 mm.
                        y1 += numberOfBoards * BoardThicknessMm * cvtFactor
                        Rad -= RingWidth
                    Next

                Next

                '  Draw line demarcating the approximate lamination board layers.
                e.Graphics.DrawLine(blackPen, x_Origin, 150, x_Origin, 800)

                Dim drawBrush As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
                Dim drawFont As New System.Drawing.Font("Calibri", 14, System.Drawing.FontStyle.Underline)
                e.Graphics.DrawString("Cross Section Representation - each board is represented by one color. ", drawFont, drawBrush, New Point(50, 50))


                e.HasMorePages = False
            End If
        End If

    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint

    End Sub


    ''' <summary>
    ''' Six brushes, one per board. NumberOfBoardsNumericUpDown allows at most 6 boards, so index
    ''' numberOfBoards - 1 is always in range. Raising that limit needs more brushes.
    ''' </summary>
    Private Sub Getbrushes()
        MyBrushes.Add(Brushes.Red)
        MyBrushes.Add(Brushes.Green)
        MyBrushes.Add(Brushes.CadetBlue)
        MyBrushes.Add(Brushes.Yellow)
        MyBrushes.Add(Brushes.Magenta)
        MyBrushes.Add(Brushes.RosyBrown)


    End Sub

    Private Sub ExampleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExampleButton.Click

        ' Suppresses the divisibility message while the fields change one by one. Setting ring
        ' width 30 while the board count is still 4 would give 7.5 and show it.
        ignoreError = True
        MaxDiskRadiusTextBox.Text = "140"
        RingWidthTextBox.Text = "30"
        BoardThicknessTextBox.Text = "8"
        NumberOfBoardsNumericUpDown.Value = 3
        DrawRingsButton.PerformClick()
        ignoreError = False

    End Sub


    Private Sub SingleBoardRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SingleBoardRadioButton.CheckedChanged
        If SingleBoardRadioButton.Checked Then
            GroupBox2.Visible = True
            GroupBox2.Location = GroupBox1.Location
            GroupBox1.Visible = False
        Else
            GroupBox1.Visible = True
            GroupBox2.Visible = False
        End If

    End Sub


    Private Sub MultipleBoardRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultipleBoardRadioButton.CheckedChanged
        If MultipleBoardRadioButton.Checked Then
            GroupBox1.Visible = True
            GroupBox2.Visible = False
        Else
            GroupBox2.Visible = True
            GroupBox2.Location = GroupBox1.Location
            GroupBox1.Visible = False
        End If

    End Sub


    Private Sub CalculateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateButton.Click

        Try

            Dim Radius, x As Single
            Dim dr(9) As Single
            Dim A As Single
            Dim i As Integer

            ' A is the horizontal step between ring radii for one board thickness at the given
            ' wall angle, thickness / tan(angle). With 25 mm and 40 degrees, A is about 29.8 mm.
            ' The angle is limited to 20..60, so the tangent is never zero.
            A = (Val(boardThickness.Text) / Math.Tan(BowlAngleToHorizontalNumericUpDown.Value * (Math.PI / 180)))
            Radius = 0.5 * Val(BowlDiameterTextBox.Text)
            ' Val gives 0 for empty or non-numeric text, so such input is rejected here, as are
            ' diameters under 100 mm.
            If Radius < 50 Then
                MsgBox("Bowl maximum diameter may be in error or value is too small. Maximum bowl diameter must be at least 100mm")
                Return
            End If

            For j As Integer = 0 To 9
                dr(j) = 0
            Next

            x = Radius
            Idx = 0
            ' Radii drop by CInt(A) from the rim until the next value would fall below a third of
            ' the radius minus A, or to zero. With diameter 300, thickness 25 and angle 40 this
            ' gives 150, 120, 90, 60 and 30; then x = 0, so the loop stops with Idx = 4. The exit
            ' at Idx = 9 fills the tenth entry of dr and tbR and goes no further.
            Do
                dr(Idx) = Math.Round(x, 1)
                x = x - CInt(A)
                If x < (Radius / 3) - A OrElse x <= 0 OrElse Idx = 9 Then Exit Do
                Idx += 1
            Loop


            ' Output the calculated radii and angles

            ' Rows past Idx are emptied so no radius of an earlier calculation stays.
            For i = 0 To 9
                tbR(i).Text = IIf(i <= Idx, dr(i).ToString, "")
            Next

            ' The saw-table angle is the complement of the bowl angle, e.g. 90 - 40 = 50.
            TableAngleTextBox.Text = (90D - Me.BowlAngleToHorizontalNumericUpDown.Value).ToString

        Catch ex As Exception

        End Try
    End Sub

    Private Sub mnuSetupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupButton.Click
        Dim ps As New PageSettings

        ' Set the left and top margin settings
        ' (in 1/100's of an inch)
        ps.Margins.Left = CInt(MarginLeft * cvtFactor)
        ps.Margins.Top = CInt(MarginTop * cvtFactor)

        ' Set the right and bottom margin settings
        ' (in 1/100's of an inch)
        ps.Margins.Right = CInt(MarginRight * cvtFactor)
        ps.Margins.Bottom = CInt(MarginBottom * cvtFactor)

        ' Set the page to portrait or landscape
        ps.Landscape = Landscape
        PageSetupDialog1.PageSettings = ps


        Try

            With PageSetupDialog1
                .EnableMetric = True
                .AllowPaper = True
                .AllowPrinter = True
                .AllowMargins = True
            End With

            '  Do the page setup --- not connected to Panel2 at this point)
            If PageSetupDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' Accepted settings become the document defaults, so later PageBounds come from
                ' them.
                PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            End If

        Catch ex As Exception
            AnyErrors(ex.Message)
        End Try

    End Sub

    Private Sub mnuPrintPreviewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintPreviewButton.Click

        ' Recalculating first keeps tbR and Idx in step with the current single-board inputs
        ' before any page is drawn.
        CalculateButton.PerformClick()

        Try
            PrintPreviewDialog1.Size = Me.Size
            PrintPreviewDialog1.Location = Me.Location
            PrintPreviewDialog1.BackColor = Color.Beige
            PrintPreviewDialog1.WindowState = FormWindowState.Maximized
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()

        Catch ex As Exception
            AnyErrors(ex.Message)
        End Try

    End Sub

    Private Sub mnuPrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintButton.Click
        ' Same recalculation as for preview, so the ring list matches the inputs.
        CalculateButton.PerformClick()

        PrintDocument1.DocumentName = "Bowl from a board"

        PrintDialog1.Document = PrintDocument1
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Try
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                PrintDocument1.Print()
            Catch ex As Exception
                AnyErrors(ex.Message)
            End Try
        End If
    End Sub

    Private Sub HelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpButton.Click
        My.Forms.AboutBox1.ShowDialog()
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub


    Private Sub BowlAngleToHorizontalNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BowlAngleToHorizontalNumericUpDown.ValueChanged
        ' Skips automatic recalculation while the form is being built.
        If FormLoading Then Return
        CalculateButton.PerformClick()

    End Sub

End Class
