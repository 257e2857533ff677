<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LaminatedBowlsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LaminatedBowlsForm))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NumberOfBoardsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.ExampleButton = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BoardThicknessTextBox = New System.Windows.Forms.TextBox()
        Me.PreviewButton = New System.Windows.Forms.Button()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.PageSetupButton = New System.Windows.Forms.Button()
        Me.DrawRingsButton = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RingWidthTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MaxDiskRadiusTextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.mnuSetupButton = New System.Windows.Forms.ToolStripButton()
        Me.mnuPrintPreviewButton = New System.Windows.Forms.ToolStripButton()
        Me.mnuPrintButton = New System.Windows.Forms.ToolStripButton()
        Me.HelpButton = New System.Windows.Forms.ToolStripButton()
        Me.ExitButton = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SingleBoardRadioButton = New System.Windows.Forms.RadioButton()
        Me.MultipleBoardRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BowlDiameterTextBox = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CalculateButton = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableAngleLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BowlAngleToHorizontalNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.boardThickness = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TableAngleTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel1.SuspendLayout()
        CType(Me.NumberOfBoardsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.BowlAngleToHorizontalNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.NumberOfBoardsNumericUpDown)
        Me.Panel1.Controls.Add(Me.ExampleButton)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.BoardThicknessTextBox)
        Me.Panel1.Controls.Add(Me.PreviewButton)
        Me.Panel1.Controls.Add(Me.PrintButton)
        Me.Panel1.Controls.Add(Me.PageSetupButton)
        Me.Panel1.Controls.Add(Me.DrawRingsButton)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.RingWidthTextBox)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.MaxDiskRadiusTextBox)
        Me.Panel1.Location = New System.Drawing.Point(6, 19)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(189, 499)
        Me.Panel1.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(155, 14)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "All units are in millimetres"
        '
        'NumberOfBoardsNumericUpDown
        '
        Me.NumberOfBoardsNumericUpDown.BackColor = System.Drawing.Color.Linen
        Me.NumberOfBoardsNumericUpDown.Location = New System.Drawing.Point(13, 62)
        Me.NumberOfBoardsNumericUpDown.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumberOfBoardsNumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumberOfBoardsNumericUpDown.Name = "NumberOfBoardsNumericUpDown"
        Me.NumberOfBoardsNumericUpDown.Size = New System.Drawing.Size(73, 23)
        Me.NumberOfBoardsNumericUpDown.TabIndex = 4
        Me.NumberOfBoardsNumericUpDown.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'ExampleButton
        '
        Me.ExampleButton.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExampleButton.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ExampleButton.Location = New System.Drawing.Point(60, 283)
        Me.ExampleButton.Name = "ExampleButton"
        Me.ExampleButton.Size = New System.Drawing.Size(62, 23)
        Me.ExampleButton.TabIndex = 0
        Me.ExampleButton.Text = "Example"
        Me.ExampleButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Board Thickness"
        '
        'BoardThicknessTextBox
        '
        Me.BoardThicknessTextBox.BackColor = System.Drawing.Color.Linen
        Me.BoardThicknessTextBox.Location = New System.Drawing.Point(13, 106)
        Me.BoardThicknessTextBox.Name = "BoardThicknessTextBox"
        Me.BoardThicknessTextBox.Size = New System.Drawing.Size(84, 23)
        Me.BoardThicknessTextBox.TabIndex = 3
        Me.BoardThicknessTextBox.Text = "10"
        '
        'PreviewButton
        '
        Me.PreviewButton.Image = CType(resources.GetObject("PreviewButton.Image"), System.Drawing.Image)
        Me.PreviewButton.Location = New System.Drawing.Point(6, 386)
        Me.PreviewButton.Name = "PreviewButton"
        Me.PreviewButton.Size = New System.Drawing.Size(160, 49)
        Me.PreviewButton.TabIndex = 8
        Me.PreviewButton.Text = "Preview"
        Me.PreviewButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PreviewButton.UseVisualStyleBackColor = True
        '
        'PrintButton
        '
        Me.PrintButton.Image = CType(resources.GetObject("PrintButton.Image"), System.Drawing.Image)
        Me.PrintButton.Location = New System.Drawing.Point(8, 441)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(158, 49)
        Me.PrintButton.TabIndex = 7
        Me.PrintButton.Text = "Prnt"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'PageSetupButton
        '
        Me.PageSetupButton.Location = New System.Drawing.Point(6, 357)
        Me.PageSetupButton.Name = "PageSetupButton"
        Me.PageSetupButton.Size = New System.Drawing.Size(160, 23)
        Me.PageSetupButton.TabIndex = 6
        Me.PageSetupButton.Text = "Page Setup"
        Me.PageSetupButton.UseVisualStyleBackColor = True
        '
        'DrawRingsButton
        '
        Me.DrawRingsButton.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawRingsButton.Location = New System.Drawing.Point(13, 238)
        Me.DrawRingsButton.Name = "DrawRingsButton"
        Me.DrawRingsButton.Size = New System.Drawing.Size(153, 39)
        Me.DrawRingsButton.TabIndex = 0
        Me.DrawRingsButton.Text = "Draw Rings"
        Me.DrawRingsButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(3, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(181, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Number of Construction Boards"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 141)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Ring Width"
        '
        'RingWidthTextBox
        '
        Me.RingWidthTextBox.BackColor = System.Drawing.Color.Linen
        Me.RingWidthTextBox.Location = New System.Drawing.Point(13, 157)
        Me.RingWidthTextBox.Name = "RingWidthTextBox"
        Me.RingWidthTextBox.Size = New System.Drawing.Size(75, 23)
        Me.RingWidthTextBox.TabIndex = 2
        Me.RingWidthTextBox.Text = "40"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 190)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Max Disk Radius"
        '
        'MaxDiskRadiusTextBox
        '
        Me.MaxDiskRadiusTextBox.BackColor = System.Drawing.Color.Linen
        Me.MaxDiskRadiusTextBox.Location = New System.Drawing.Point(13, 206)
        Me.MaxDiskRadiusTextBox.Name = "MaxDiskRadiusTextBox"
        Me.MaxDiskRadiusTextBox.Size = New System.Drawing.Size(84, 23)
        Me.MaxDiskRadiusTextBox.TabIndex = 1
        Me.MaxDiskRadiusTextBox.Text = "150"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(206, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(148, 499)
        Me.Panel2.TabIndex = 1
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.mnuSetupButton, Me.mnuPrintPreviewButton, Me.mnuPrintButton, Me.HelpButton, Me.ExitButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1021, 101)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoSize = False
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(123, 90)
        '
        'mnuSetupButton
        '
        Me.mnuSetupButton.AutoSize = False
        Me.mnuSetupButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuSetupButton.Image = CType(resources.GetObject("mnuSetupButton.Image"), System.Drawing.Image)
        Me.mnuSetupButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuSetupButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuSetupButton.Name = "mnuSetupButton"
        Me.mnuSetupButton.Size = New System.Drawing.Size(123, 90)
        Me.mnuSetupButton.Text = "Page Setup"
        Me.mnuSetupButton.ToolTipText = "Page Setup"
        '
        'mnuPrintPreviewButton
        '
        Me.mnuPrintPreviewButton.AutoSize = False
        Me.mnuPrintPreviewButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuPrintPreviewButton.Image = CType(resources.GetObject("mnuPrintPreviewButton.Image"), System.Drawing.Image)
        Me.mnuPrintPreviewButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuPrintPreviewButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuPrintPreviewButton.Name = "mnuPrintPreviewButton"
        Me.mnuPrintPreviewButton.Size = New System.Drawing.Size(123, 90)
        Me.mnuPrintPreviewButton.Text = "Print Preview"
        Me.mnuPrintPreviewButton.ToolTipText = "Print Preview"
        '
        'mnuPrintButton
        '
        Me.mnuPrintButton.AutoSize = False
        Me.mnuPrintButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuPrintButton.Image = CType(resources.GetObject("mnuPrintButton.Image"), System.Drawing.Image)
        Me.mnuPrintButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuPrintButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuPrintButton.Name = "mnuPrintButton"
        Me.mnuPrintButton.Size = New System.Drawing.Size(123, 90)
        Me.mnuPrintButton.Text = "Print"
        Me.mnuPrintButton.ToolTipText = "Print"
        '
        'HelpButton
        '
        Me.HelpButton.AutoSize = False
        Me.HelpButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpButton.Image = CType(resources.GetObject("HelpButton.Image"), System.Drawing.Image)
        Me.HelpButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HelpButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpButton.Name = "HelpButton"
        Me.HelpButton.Size = New System.Drawing.Size(123, 90)
        Me.HelpButton.ToolTipText = "Help"
        '
        'ExitButton
        '
        Me.ExitButton.AutoSize = False
        Me.ExitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ExitButton.Image = CType(resources.GetObject("ExitButton.Image"), System.Drawing.Image)
        Me.ExitButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(123, 90)
        Me.ExitButton.ToolTipText = "Close"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 139)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 525)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bowl from multiple boards"
        '
        'SingleBoardRadioButton
        '
        Me.SingleBoardRadioButton.AutoSize = True
        Me.SingleBoardRadioButton.BackColor = System.Drawing.Color.Yellow
        Me.SingleBoardRadioButton.Location = New System.Drawing.Point(169, 116)
        Me.SingleBoardRadioButton.Name = "SingleBoardRadioButton"
        Me.SingleBoardRadioButton.Size = New System.Drawing.Size(140, 17)
        Me.SingleBoardRadioButton.TabIndex = 4
        Me.SingleBoardRadioButton.Text = "Bowl from a single board"
        Me.SingleBoardRadioButton.UseVisualStyleBackColor = False
        '
        'MultipleBoardRadioButton
        '
        Me.MultipleBoardRadioButton.AutoSize = True
        Me.MultipleBoardRadioButton.BackColor = System.Drawing.Color.Yellow
        Me.MultipleBoardRadioButton.Checked = True
        Me.MultipleBoardRadioButton.Location = New System.Drawing.Point(7, 116)
        Me.MultipleBoardRadioButton.Name = "MultipleBoardRadioButton"
        Me.MultipleBoardRadioButton.Size = New System.Drawing.Size(144, 17)
        Me.MultipleBoardRadioButton.TabIndex = 5
        Me.MultipleBoardRadioButton.TabStop = True
        Me.MultipleBoardRadioButton.Text = "Bowl from multiple boards"
        Me.MultipleBoardRadioButton.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.BowlDiameterTextBox)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.CalculateButton)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.TableAngleLabel)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.BowlAngleToHorizontalNumericUpDown)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.boardThickness)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.TableAngleTextBox)
        Me.Panel3.Location = New System.Drawing.Point(6, 25)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(598, 481)
        Me.Panel3.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(217, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 15)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Bowl Maximum Diameter"
        '
        'BowlDiameterTextBox
        '
        Me.BowlDiameterTextBox.BackColor = System.Drawing.Color.Gold
        Me.BowlDiameterTextBox.Location = New System.Drawing.Point(220, 84)
        Me.BowlDiameterTextBox.Name = "BowlDiameterTextBox"
        Me.BowlDiameterTextBox.Size = New System.Drawing.Size(112, 23)
        Me.BowlDiameterTextBox.TabIndex = 16
        Me.BowlDiameterTextBox.Text = "300"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.SteelBlue
        Me.Label19.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(250, 337)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(248, 115)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Enter the;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Board Thickness and the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bowl angle." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Then click the Calculate button."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(68, 133)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "degrees"
        '
        'CalculateButton
        '
        Me.CalculateButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateButton.Location = New System.Drawing.Point(254, 264)
        Me.CalculateButton.Name = "CalculateButton"
        Me.CalculateButton.Size = New System.Drawing.Size(165, 36)
        Me.CalculateButton.TabIndex = 12
        Me.CalculateButton.Text = "Calculate"
        Me.CalculateButton.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(15, 184)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(217, 250)
        Me.Panel4.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(265, 31)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Bowl From a Single Board"
        '
        'TableAngleLabel
        '
        Me.TableAngleLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableAngleLabel.Location = New System.Drawing.Point(213, 159)
        Me.TableAngleLabel.Name = "TableAngleLabel"
        Me.TableAngleLabel.Size = New System.Drawing.Size(136, 20)
        Me.TableAngleLabel.TabIndex = 11
        Me.TableAngleLabel.Text = "Set Table Angle to:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(14, 437)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(176, 14)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Length units are in millimetres"
        '
        'BowlAngleToHorizontalNumericUpDown
        '
        Me.BowlAngleToHorizontalNumericUpDown.BackColor = System.Drawing.Color.Gold
        Me.BowlAngleToHorizontalNumericUpDown.Location = New System.Drawing.Point(17, 125)
        Me.BowlAngleToHorizontalNumericUpDown.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.BowlAngleToHorizontalNumericUpDown.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.BowlAngleToHorizontalNumericUpDown.Name = "BowlAngleToHorizontalNumericUpDown"
        Me.BowlAngleToHorizontalNumericUpDown.Size = New System.Drawing.Size(44, 23)
        Me.BowlAngleToHorizontalNumericUpDown.TabIndex = 4
        Me.BowlAngleToHorizontalNumericUpDown.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 66)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(93, 15)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Board Thickness"
        '
        'boardThickness
        '
        Me.boardThickness.BackColor = System.Drawing.Color.Gold
        Me.boardThickness.Location = New System.Drawing.Point(15, 82)
        Me.boardThickness.Name = "boardThickness"
        Me.boardThickness.Size = New System.Drawing.Size(98, 23)
        Me.boardThickness.TabIndex = 3
        Me.boardThickness.Text = "25"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 109)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(169, 15)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Angle of bowl with horizontal"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(41, 165)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 18)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Radius of Rings"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(383, 163)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 15)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "degrees"
        '
        'TableAngleTextBox
        '
        Me.TableAngleTextBox.BackColor = System.Drawing.Color.Linen
        Me.TableAngleTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableAngleTextBox.Location = New System.Drawing.Point(353, 154)
        Me.TableAngleTextBox.Name = "TableAngleTextBox"
        Me.TableAngleTextBox.Size = New System.Drawing.Size(27, 26)
        Me.TableAngleTextBox.TabIndex = 1
        Me.TableAngleTextBox.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(398, 139)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(610, 525)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Bowl from a single bowl"
        '
        'LaminatedBowlsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1021, 669)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MultipleBoardRadioButton)
        Me.Controls.Add(Me.SingleBoardRadioButton)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "LaminatedBowlsForm"
        Me.Text = "Laminated Bowls"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumberOfBoardsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.BowlAngleToHorizontalNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RingWidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MaxDiskRadiusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DrawRingsButton As System.Windows.Forms.Button
    Friend WithEvents PreviewButton As System.Windows.Forms.Button
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents PageSetupButton As System.Windows.Forms.Button
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BoardThicknessTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExampleButton As System.Windows.Forms.Button
    Friend WithEvents NumberOfBoardsNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuPrintPreviewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuPrintButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SingleBoardRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MultipleBoardRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CalculateButton As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TableAngleLabel As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents BowlAngleToHorizontalNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents boardThickness As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TableAngleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents mnuSetupButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExitButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BowlDiameterTextBox As System.Windows.Forms.TextBox

End Class
