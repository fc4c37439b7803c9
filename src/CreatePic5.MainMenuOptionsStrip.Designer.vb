Option Compare Text

Partial Class CreatePic5
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(5, 12)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(1, 39)
        Me.TableLayoutPanel12.TabIndex = 1252
        'TableLayoutPanel13
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.NextCat3, 0, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(66, 12)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(1, 39)
        Me.TableLayoutPanel13.TabIndex = 1251
        'Label2
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(11, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 5)
        Me.Label2.TabIndex = 1256
        Me.Label2.Text = "CHOOSE A CATEGORY III"
        'CategorySelection4
        Me.CategorySelection4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Inset]
        Me.CategorySelection4.ColumnCount = 3
        Me.CategorySelection4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88232!))
        Me.CategorySelection4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23264!))
        Me.CategorySelection4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.885041!))
        Me.CategorySelection4.Controls.Add(Me.Button1, 2, 0)
        Me.CategorySelection4.Controls.Add(Me.Button2, 0, 0)
        Me.CategorySelection4.Controls.Add(Me.TableLayoutPanel14, 0, 1)
        Me.CategorySelection4.Controls.Add(Me.TableLayoutPanel16, 2, 1)
        Me.CategorySelection4.Controls.Add(Me.Label4, 1, 0)
        Me.CategorySelection4.Controls.Add(Me.TableLayoutPanel17, 1, 1)
        Me.CategorySelection4.Cursor = System.Windows.Forms.Cursors.Cross
        Me.CategorySelection4.Location = New System.Drawing.Point(259, 166)
        Me.CategorySelection4.Name = "CategorySelection4"
        Me.CategorySelection4.RowCount = 3
        Me.CategorySelection4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.10526!))
        Me.CategorySelection4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89474!))
        Me.CategorySelection4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.CategorySelection4.Size = New System.Drawing.Size(118, 76)
        Me.CategorySelection4.TabIndex = 1261
        Me.CategorySelection4.Visible = False
        'TableLayoutPanel14
        Me.TableLayoutPanel14.ColumnCount = 1
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.PreviousCat3, 0, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(5, 11)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(2, 37)
        Me.TableLayoutPanel14.TabIndex = 1252
        'TableLayoutPanel16
        Me.TableLayoutPanel16.ColumnCount = 1
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.NextCat4, 0, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(109, 11)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(4, 37)
        Me.TableLayoutPanel16.TabIndex = 1251
        'Label4
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(15, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 4)
        Me.Label4.TabIndex = 1256
        Me.Label4.Text = "CHOOSE A CATEGORY IV"
        'PDFdocumentViewer
        Me.PDFdocumentViewer.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Inset]
        Me.PDFdocumentViewer.ColumnCount = 3
        Me.PDFdocumentViewer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88232!))
        Me.PDFdocumentViewer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23264!))
        Me.PDFdocumentViewer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.885041!))
        Me.PDFdocumentViewer.Controls.Add(Me.AxAcroPDF1, 1, 1)
        Me.PDFdocumentViewer.Controls.Add(Me.OpenTools, 2, 0)
        Me.PDFdocumentViewer.Controls.Add(Me.PdfFileOpen, 0, 0)
        Me.PDFdocumentViewer.Controls.Add(Me.TableLayoutPanel18, 0, 1)
        Me.PDFdocumentViewer.Controls.Add(Me.TableLayoutPanel19, 2, 1)
        Me.PDFdocumentViewer.Controls.Add(Me.Label5, 0, 2)
        Me.PDFdocumentViewer.Controls.Add(Me.pdfCurrentfile, 1, 0)
        Me.PDFdocumentViewer.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PDFdocumentViewer.Location = New System.Drawing.Point(520, 166)
        Me.PDFdocumentViewer.Name = "PDFdocumentViewer"
        Me.PDFdocumentViewer.RowCount = 3
        Me.PDFdocumentViewer.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.10526!))
        Me.PDFdocumentViewer.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89474!))
        Me.PDFdocumentViewer.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.PDFdocumentViewer.Size = New System.Drawing.Size(44, 35)
        Me.PDFdocumentViewer.TabIndex = 1262
        Me.PDFdocumentViewer.Visible = False
        'TableLayoutPanel18
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.Button7, 0, 0)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(5, 7)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 1
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(1, 1)
        Me.TableLayoutPanel18.TabIndex = 1252
        'TableLayoutPanel19
        Me.TableLayoutPanel19.ColumnCount = 1
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Button8, 0, 0)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(41, 7)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 1
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(1, 1)
        Me.TableLayoutPanel19.TabIndex = 1251
        'OpenFileDialog1
        Me.OpenFileDialog1.FileName = "Select a Music Selection"
        Me.OpenFileDialog1.Multiselect = True
        Me.OpenFileDialog1.Title = "DordaRix"
        'Timer6
        Me.Timer6.Enabled = True
        Me.Timer6.Interval = 50
        'Timer7
        Me.Timer7.Enabled = True
        Me.Timer7.Interval = 1000
        'Timer247
        Me.Timer247.Enabled = True
        Me.Timer247.Interval = 1000
        'Timer248
        Me.Timer248.Interval = 500000
        'Timer249
        Me.Timer249.Enabled = True
        Me.Timer249.Interval = 1000
        'Timer250
        Me.Timer250.Interval = 1000
        'Timer251
        Me.Timer251.Enabled = True
        Me.Timer251.Interval = 1000
        'Timer252
        Me.Timer252.Interval = 1000
        'Timer253
        Me.Timer253.Enabled = True
        Me.Timer253.Interval = 500000
        'Timer254
        Me.Timer254.Interval = 1000
        'Timer255
        Me.Timer255.Interval = 1000
        'Timer256
        Me.Timer256.Interval = 1000
        'MainMenuOptionsStrip
        Me.MainMenuOptionsStrip.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MainMenuOptionsStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontToolStripMenuItem, Me.TextColorToolStripMenuItem, Me.WebAddressColorToolStripMenuItem, Me.ToolStripMenuItem3, Me.FrameToolStripMenuItem, Me.ResizersToolStripMenuItem, Me.ToolStripMenuItem1, Me.PictureOptionsToolStripMenuItem, Me.PortraitControlToolStripMenuItem, Me.ToolStripMenuItem2, Me.VideosToolStripMenuItem, Me.PlayerSoundToolStripMenuItem, Me.WebJukeToolStripMenuItem, Me.WebJukeToolStripMenuItem1, Me.ToolStripMenuItem8, Me.ClicToSellSomethingToolStripMenuItem, Me.PostToDordaRixToolStripMenuItem, Me.ToolStripMenuItem9, Me.VideoCollageToolStripMenuItem, Me.ToolStripMenuItem5, Me.RegisterToolStripMenuItem, Me.SignInToolStripMenuItem})
        Me.MainMenuOptionsStrip.Name = "ContextMenuStrip1"
        Me.MainMenuOptionsStrip.Size = New System.Drawing.Size(200, 510)
        'FontToolStripMenuItem
        Me.FontToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MessageBoardToolStripMenuItem, Me.LinksBoardToolStripMenuItem})
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.FontToolStripMenuItem.Text = "Rolling Texts Font"
        'MessageBoardToolStripMenuItem
        Me.MessageBoardToolStripMenuItem.Name = "MessageBoardToolStripMenuItem"
        Me.MessageBoardToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.MessageBoardToolStripMenuItem.Text = "Rolling Main Message"
        'LinksBoardToolStripMenuItem
        Me.LinksBoardToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RollingText1ToolStripMenuItem, Me.RollingText2ToolStripMenuItem, Me.RollingText3ToolStripMenuItem, Me.RollingText4ToolStripMenuItem, Me.RollingText5ToolStripMenuItem, Me.RollingText6ToolStripMenuItem, Me.RollingText7ToolStripMenuItem, Me.RollingText8ToolStripMenuItem})
        Me.LinksBoardToolStripMenuItem.Name = "LinksBoardToolStripMenuItem"
        Me.LinksBoardToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.LinksBoardToolStripMenuItem.Text = "Rolling Texts Links"
        'RollingText1ToolStripMenuItem
        Me.RollingText1ToolStripMenuItem.Name = "RollingText1ToolStripMenuItem"
        Me.RollingText1ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.RollingText1ToolStripMenuItem.Text = "1]"
        'RollingText2ToolStripMenuItem
        Me.RollingText2ToolStripMenuItem.Name = "RollingText2ToolStripMenuItem"
        Me.RollingText2ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.RollingText2ToolStripMenuItem.Text = "2]"
        'RollingText3ToolStripMenuItem
        Me.RollingText3ToolStripMenuItem.Name = "RollingText3ToolStripMenuItem"
        Me.RollingText3ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.RollingText3ToolStripMenuItem.Text = "3]"
        'RollingText4ToolStripMenuItem
        Me.RollingText4ToolStripMenuItem.Name = "RollingText4ToolStripMenuItem"
        Me.RollingText4ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.RollingText4ToolStripMenuItem.Text = "4]"
        'RollingText5ToolStripMenuItem
        Me.RollingText5ToolStripMenuItem.Name = "RollingText5ToolStripMenuItem"
        Me.RollingText5ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.RollingText5ToolStripMenuItem.Text = "5]"
        'RollingText6ToolStripMenuItem
        Me.RollingText6ToolStripMenuItem.Name = "RollingText6ToolStripMenuItem"
        Me.RollingText6ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.RollingText6ToolStripMenuItem.Text = "6]"
        'RollingText7ToolStripMenuItem
        Me.RollingText7ToolStripMenuItem.Name = "RollingText7ToolStripMenuItem"
        Me.RollingText7ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.RollingText7ToolStripMenuItem.Text = "7]"
        'RollingText8ToolStripMenuItem
        Me.RollingText8ToolStripMenuItem.Name = "RollingText8ToolStripMenuItem"
        Me.RollingText8ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.RollingText8ToolStripMenuItem.Text = "8]"
        'TextColorToolStripMenuItem
        Me.TextColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MessageBoardToolStripMenuItem1, Me.LinksBoardToolStripMenuItem1})
        Me.TextColorToolStripMenuItem.Name = "TextColorToolStripMenuItem"
        Me.TextColorToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.TextColorToolStripMenuItem.Text = "Rolling Texts Color"
        'MessageBoardToolStripMenuItem1
        Me.MessageBoardToolStripMenuItem1.Name = "MessageBoardToolStripMenuItem1"
        Me.MessageBoardToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.MessageBoardToolStripMenuItem1.Text = "Rolling Message"
        'LinksBoardToolStripMenuItem1
        Me.LinksBoardToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Link1ToolStripMenuItem, Me.Textlink2ToolStripMenuItem, Me.Textlink3ToolStripMenuItem, Me.Textlink4ToolStripMenuItem, Me.Textlink5ToolStripMenuItem, Me.Textlink6ToolStripMenuItem, Me.Textlink7ToolStripMenuItem, Me.Textlink8ToolStripMenuItem})
        Me.LinksBoardToolStripMenuItem1.Name = "LinksBoardToolStripMenuItem1"
        Me.LinksBoardToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.LinksBoardToolStripMenuItem1.Text = "Rolling Links"
        'Link1ToolStripMenuItem
        Me.Link1ToolStripMenuItem.Name = "Link1ToolStripMenuItem"
        Me.Link1ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.Link1ToolStripMenuItem.Text = "1]"
        'Textlink2ToolStripMenuItem
        Me.Textlink2ToolStripMenuItem.Name = "Textlink2ToolStripMenuItem"
        Me.Textlink2ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.Textlink2ToolStripMenuItem.Text = "2]"
        'Textlink3ToolStripMenuItem
        Me.Textlink3ToolStripMenuItem.Name = "Textlink3ToolStripMenuItem"
        Me.Textlink3ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.Textlink3ToolStripMenuItem.Text = "3]"
        'Textlink4ToolStripMenuItem
        Me.Textlink4ToolStripMenuItem.Name = "Textlink4ToolStripMenuItem"
        Me.Textlink4ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.Textlink4ToolStripMenuItem.Text = "4]"
        'Textlink5ToolStripMenuItem
        Me.Textlink5ToolStripMenuItem.Name = "Textlink5ToolStripMenuItem"
        Me.Textlink5ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.Textlink5ToolStripMenuItem.Text = "5]"
        'Textlink6ToolStripMenuItem
        Me.Textlink6ToolStripMenuItem.Name = "Textlink6ToolStripMenuItem"
        Me.Textlink6ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.Textlink6ToolStripMenuItem.Text = "6]"
        'Textlink7ToolStripMenuItem
        Me.Textlink7ToolStripMenuItem.Name = "Textlink7ToolStripMenuItem"
        Me.Textlink7ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.Textlink7ToolStripMenuItem.Text = "7]"
        'Textlink8ToolStripMenuItem
        Me.Textlink8ToolStripMenuItem.Name = "Textlink8ToolStripMenuItem"
        Me.Textlink8ToolStripMenuItem.Size = New System.Drawing.Size(84, 22)
        Me.Textlink8ToolStripMenuItem.Text = "8]"
        'WebAddressColorToolStripMenuItem
        Me.WebAddressColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColorToolStripMenuItem, Me.FontStyleToolStripMenuItem, Me.BorderToolStripMenuItem2, Me.TextsBordersToolStripMenuItem, Me.ViewModeToolStripMenuItem})
        Me.WebAddressColorToolStripMenuItem.Name = "WebAddressColorToolStripMenuItem"
        Me.WebAddressColorToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.WebAddressColorToolStripMenuItem.Text = "Links / Texts Options"
        'ColorToolStripMenuItem
        Me.ColorToolStripMenuItem.Name = "ColorToolStripMenuItem"
        Me.ColorToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ColorToolStripMenuItem.Text = "Font Color"
        'FontStyleToolStripMenuItem
        Me.FontStyleToolStripMenuItem.Name = "FontStyleToolStripMenuItem"
        Me.FontStyleToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.FontStyleToolStripMenuItem.Text = "Font Style"
        'BorderToolStripMenuItem2
        Me.BorderToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem4, Me.OffToolStripMenuItem4})
        Me.BorderToolStripMenuItem2.Name = "BorderToolStripMenuItem2"
        Me.BorderToolStripMenuItem2.Size = New System.Drawing.Size(154, 22)
        Me.BorderToolStripMenuItem2.Text = "Address Border"
        'OnToolStripMenuItem4
        Me.OnToolStripMenuItem4.Name = "OnToolStripMenuItem4"
        Me.OnToolStripMenuItem4.Size = New System.Drawing.Size(91, 22)
        Me.OnToolStripMenuItem4.Text = "On"
        'OffToolStripMenuItem4
        Me.OffToolStripMenuItem4.Name = "OffToolStripMenuItem4"
        Me.OffToolStripMenuItem4.Size = New System.Drawing.Size(91, 22)
        Me.OffToolStripMenuItem4.Text = "Off"
        'TextsBordersToolStripMenuItem
        Me.TextsBordersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem10, Me.OffToolStripMenuItem9})
        Me.TextsBordersToolStripMenuItem.Name = "TextsBordersToolStripMenuItem"
        Me.TextsBordersToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.TextsBordersToolStripMenuItem.Text = "Texts Borders"
        'OnToolStripMenuItem10
        Me.OnToolStripMenuItem10.Name = "OnToolStripMenuItem10"
        Me.OnToolStripMenuItem10.Size = New System.Drawing.Size(91, 22)
        Me.OnToolStripMenuItem10.Text = "On"
        'OffToolStripMenuItem9
        Me.OffToolStripMenuItem9.Name = "OffToolStripMenuItem9"
        Me.OffToolStripMenuItem9.Size = New System.Drawing.Size(91, 22)
        Me.OffToolStripMenuItem9.Text = "Off"
        'ViewModeToolStripMenuItem
        Me.ViewModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoneToolStripMenuItem1, Me.NormalToolStripMenuItem, Me.MaximizedToolStripMenuItem})
        Me.ViewModeToolStripMenuItem.Enabled = False
        Me.ViewModeToolStripMenuItem.Name = "ViewModeToolStripMenuItem"
        Me.ViewModeToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ViewModeToolStripMenuItem.Text = "View Mode"
        'NoneToolStripMenuItem1
        Me.NoneToolStripMenuItem1.Name = "NoneToolStripMenuItem1"
        Me.NoneToolStripMenuItem1.Size = New System.Drawing.Size(131, 22)
        Me.NoneToolStripMenuItem1.Text = "None"
        'NormalToolStripMenuItem
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.NormalToolStripMenuItem.Text = "Normal"
        'MaximizedToolStripMenuItem
        Me.MaximizedToolStripMenuItem.Name = "MaximizedToolStripMenuItem"
        Me.MaximizedToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.MaximizedToolStripMenuItem.Text = "Maximized"
        'ToolStripMenuItem3
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(199, 22)
        Me.ToolStripMenuItem3.Text = "________________________"
        'FrameToolStripMenuItem
        Me.FrameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BorderToolStripMenuItem, Me.StyleToolStripMenuItem, Me.BackgroundColorToolStripMenuItem})
        Me.FrameToolStripMenuItem.Name = "FrameToolStripMenuItem"
        Me.FrameToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.FrameToolStripMenuItem.Text = "Scenario Options"
        'BorderToolStripMenuItem
        Me.BorderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem2, Me.OffToolStripMenuItem2})
        Me.BorderToolStripMenuItem.Name = "BorderToolStripMenuItem"
        Me.BorderToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BorderToolStripMenuItem.Text = "Line Mode"
        'OnToolStripMenuItem2
        Me.OnToolStripMenuItem2.Name = "OnToolStripMenuItem2"
        Me.OnToolStripMenuItem2.Size = New System.Drawing.Size(91, 22)
        Me.OnToolStripMenuItem2.Text = "On"
        'OffToolStripMenuItem2
        Me.OffToolStripMenuItem2.Name = "OffToolStripMenuItem2"
        Me.OffToolStripMenuItem2.Size = New System.Drawing.Size(91, 22)
        Me.OffToolStripMenuItem2.Text = "Off"
        'StyleToolStripMenuItem
        Me.StyleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SingleToolStripMenuItem, Me.InsetToolStripMenuItem, Me.InsetDoubleToolStripMenuItem})
        Me.StyleToolStripMenuItem.Name = "StyleToolStripMenuItem"
        Me.StyleToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.StyleToolStripMenuItem.Text = "Line Style"
        'SingleToolStripMenuItem
        Me.SingleToolStripMenuItem.Name = "SingleToolStripMenuItem"
        Me.SingleToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.SingleToolStripMenuItem.Text = "Single"
        'InsetToolStripMenuItem
        Me.InsetToolStripMenuItem.Name = "InsetToolStripMenuItem"
        Me.InsetToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.InsetToolStripMenuItem.Text = "Inset"
        'InsetDoubleToolStripMenuItem
        Me.InsetDoubleToolStripMenuItem.Name = "InsetDoubleToolStripMenuItem"
        Me.InsetDoubleToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.InsetDoubleToolStripMenuItem.Text = "Inset Double"
        'BackgroundColorToolStripMenuItem
        Me.BackgroundColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TopBackgroundToolStripMenuItem, Me.CollageMenuBackgroundToolStripMenuItem})
        Me.BackgroundColorToolStripMenuItem.Name = "BackgroundColorToolStripMenuItem"
        Me.BackgroundColorToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BackgroundColorToolStripMenuItem.Text = "Background Color"
        'TopBackgroundToolStripMenuItem
        Me.TopBackgroundToolStripMenuItem.Name = "TopBackgroundToolStripMenuItem"
        Me.TopBackgroundToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.TopBackgroundToolStripMenuItem.Text = "Main Scenario"
        'CollageMenuBackgroundToolStripMenuItem
        Me.CollageMenuBackgroundToolStripMenuItem.Name = "CollageMenuBackgroundToolStripMenuItem"
        Me.CollageMenuBackgroundToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.CollageMenuBackgroundToolStripMenuItem.Text = "Collage Menu"
        'ResizersToolStripMenuItem
        Me.ResizersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem1, Me.BorderStyleToolStripMenuItem, Me.BordersColorToolStripMenuItem})
        Me.ResizersToolStripMenuItem.Name = "ResizersToolStripMenuItem"
        Me.ResizersToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ResizersToolStripMenuItem.Text = "Scenario Borders"
        'OnToolStripMenuItem1
        Me.OnToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem, Me.OffToolStripMenuItem})
        Me.OnToolStripMenuItem1.Name = "OnToolStripMenuItem1"
        Me.OnToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.OnToolStripMenuItem1.Text = "Borders View"
        'OnToolStripMenuItem
        Me.OnToolStripMenuItem.Name = "OnToolStripMenuItem"
        Me.OnToolStripMenuItem.Size = New System.Drawing.Size(91, 22)
        Me.OnToolStripMenuItem.Text = "On"
        'OffToolStripMenuItem
        Me.OffToolStripMenuItem.Name = "OffToolStripMenuItem"
        Me.OffToolStripMenuItem.Size = New System.Drawing.Size(91, 22)
        Me.OffToolStripMenuItem.Text = "Off"
        'BorderStyleToolStripMenuItem
        Me.BorderStyleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoneToolStripMenuItem, Me.FixedSingleToolStripMenuItem, Me.DToolStripMenuItem})
        Me.BorderStyleToolStripMenuItem.Name = "BorderStyleToolStripMenuItem"
        Me.BorderStyleToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.BorderStyleToolStripMenuItem.Text = "Border Style"
        'NoneToolStripMenuItem
        Me.NoneToolStripMenuItem.Name = "NoneToolStripMenuItem"
        Me.NoneToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.NoneToolStripMenuItem.Text = "None"
        'FixedSingleToolStripMenuItem
        Me.FixedSingleToolStripMenuItem.Name = "FixedSingleToolStripMenuItem"
        Me.FixedSingleToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.FixedSingleToolStripMenuItem.Text = "Single"
        'DToolStripMenuItem
        Me.DToolStripMenuItem.Name = "DToolStripMenuItem"
        Me.DToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.DToolStripMenuItem.Text = "3D"
        'BordersColorToolStripMenuItem
        Me.BordersColorToolStripMenuItem.Name = "BordersColorToolStripMenuItem"
        Me.BordersColorToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.BordersColorToolStripMenuItem.Text = "Border Color"
        'ToolStripMenuItem1
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(199, 22)
        Me.ToolStripMenuItem1.Text = "________________________"
        'PictureOptionsToolStripMenuItem
        Me.PictureOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RotateSlideToolStripMenuItem1, Me.PausedModeToolStripMenuItem, Me.TransparencyToolStripMenuItem})
        Me.PictureOptionsToolStripMenuItem.Name = "PictureOptionsToolStripMenuItem"
        Me.PictureOptionsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.PictureOptionsToolStripMenuItem.Text = "Picture Options"
        'RotateSlideToolStripMenuItem1
        Me.RotateSlideToolStripMenuItem1.Name = "RotateSlideToolStripMenuItem1"
        Me.RotateSlideToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.RotateSlideToolStripMenuItem1.Text = "Rotate Slide"
        'PausedModeToolStripMenuItem
        Me.PausedModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YesToolStripMenuItem, Me.NoToolStripMenuItem})
        Me.PausedModeToolStripMenuItem.Name = "PausedModeToolStripMenuItem"
        Me.PausedModeToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.PausedModeToolStripMenuItem.Text = "Pause Slides"
        'YesToolStripMenuItem
        Me.YesToolStripMenuItem.Name = "YesToolStripMenuItem"
        Me.YesToolStripMenuItem.Size = New System.Drawing.Size(91, 22)
        Me.YesToolStripMenuItem.Text = "Yes"
        'NoToolStripMenuItem
        Me.NoToolStripMenuItem.Name = "NoToolStripMenuItem"
        Me.NoToolStripMenuItem.Size = New System.Drawing.Size(91, 22)
        Me.NoToolStripMenuItem.Text = "No"
        'TransparencyToolStripMenuItem
        Me.TransparencyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem7, Me.OffToolStripMenuItem7})
        Me.TransparencyToolStripMenuItem.Name = "TransparencyToolStripMenuItem"
        Me.TransparencyToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.TransparencyToolStripMenuItem.Text = "Transparency"
        'OnToolStripMenuItem7
        Me.OnToolStripMenuItem7.Name = "OnToolStripMenuItem7"
        Me.OnToolStripMenuItem7.Size = New System.Drawing.Size(91, 22)
        Me.OnToolStripMenuItem7.Text = "On"
        'OffToolStripMenuItem7
        Me.OffToolStripMenuItem7.Name = "OffToolStripMenuItem7"
        Me.OffToolStripMenuItem7.Size = New System.Drawing.Size(91, 22)
        Me.OffToolStripMenuItem7.Text = "Off"
        'PortraitControlToolStripMenuItem
        Me.PortraitControlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UMixToolStripMenuItem})
        Me.PortraitControlToolStripMenuItem.Name = "PortraitControlToolStripMenuItem"
        Me.PortraitControlToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.PortraitControlToolStripMenuItem.Text = "Portrait Options"
        'UMixToolStripMenuItem
        Me.UMixToolStripMenuItem.Name = "UMixToolStripMenuItem"
        Me.UMixToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.UMixToolStripMenuItem.Text = "uMix"
        'ToolStripMenuItem2
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(199, 22)
        Me.ToolStripMenuItem2.Text = "________________________"
        'VideosToolStripMenuItem
        Me.VideosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MP3ToolStripMenuItem, Me.WmaToolStripMenuItem, Me.VideosToolStripMenuItem1, Me.VIDEOSToolStripMenuItem2})
        Me.VideosToolStripMenuItem.Name = "VideosToolStripMenuItem"
        Me.VideosToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.VideosToolStripMenuItem.Text = "Search Computer"
        'MP3ToolStripMenuItem
        Me.MP3ToolStripMenuItem.Name = "MP3ToolStripMenuItem"
        Me.MP3ToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.MP3ToolStripMenuItem.Text = "MP3"
        'WmaToolStripMenuItem
        Me.WmaToolStripMenuItem.Name = "WmaToolStripMenuItem"
        Me.WmaToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.WmaToolStripMenuItem.Text = "VMA"
        'VideosToolStripMenuItem1
        Me.VideosToolStripMenuItem1.Name = "VideosToolStripMenuItem1"
        Me.VideosToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.VideosToolStripMenuItem1.Text = "WAV"
        'VIDEOSToolStripMenuItem2
        Me.VIDEOSToolStripMenuItem2.Name = "VIDEOSToolStripMenuItem2"
        Me.VIDEOSToolStripMenuItem2.Size = New System.Drawing.Size(113, 22)
        Me.VIDEOSToolStripMenuItem2.Text = "VIDEOS"
        'PlayerSoundToolStripMenuItem
        Me.PlayerSoundToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JukeBoxToolStripMenuItem, Me.NextSelectionToolStripMenuItem, Me.SoundToolStripMenuItem, Me.StopToolStripMenuItem, Me.ResetToolStripMenuItem, Me.AnnotationToolStripMenuItem})
        Me.PlayerSoundToolStripMenuItem.Name = "PlayerSoundToolStripMenuItem"
        Me.PlayerSoundToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.PlayerSoundToolStripMenuItem.Text = "Players Options"
        'JukeBoxToolStripMenuItem
        Me.JukeBoxToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem8, Me.OffToolStripMenuItem8})
        Me.JukeBoxToolStripMenuItem.Name = "JukeBoxToolStripMenuItem"
        Me.JukeBoxToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.JukeBoxToolStripMenuItem.Text = "Juke Box"
        'OnToolStripMenuItem8
        Me.OnToolStripMenuItem8.Name = "OnToolStripMenuItem8"
        Me.OnToolStripMenuItem8.Size = New System.Drawing.Size(91, 22)
        Me.OnToolStripMenuItem8.Text = "On"
        'OffToolStripMenuItem8
        Me.OffToolStripMenuItem8.Name = "OffToolStripMenuItem8"
        Me.OffToolStripMenuItem8.Size = New System.Drawing.Size(91, 22)
        Me.OffToolStripMenuItem8.Text = "Off"
        'NextSelectionToolStripMenuItem
        Me.NextSelectionToolStripMenuItem.Name = "NextSelectionToolStripMenuItem"
        Me.NextSelectionToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.NextSelectionToolStripMenuItem.Text = "Next Selection"
        'SoundToolStripMenuItem
        Me.SoundToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem6, Me.OffToolStripMenuItem6})
        Me.SoundToolStripMenuItem.Name = "SoundToolStripMenuItem"
        Me.SoundToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SoundToolStripMenuItem.Text = "Sound Mode"
        'OnToolStripMenuItem6
        Me.OnToolStripMenuItem6.Name = "OnToolStripMenuItem6"
        Me.OnToolStripMenuItem6.Size = New System.Drawing.Size(91, 22)
        Me.OnToolStripMenuItem6.Text = "On"
        'OffToolStripMenuItem6
        Me.OffToolStripMenuItem6.Name = "OffToolStripMenuItem6"
        Me.OffToolStripMenuItem6.Size = New System.Drawing.Size(91, 22)
        Me.OffToolStripMenuItem6.Text = "Off"
        'StopToolStripMenuItem
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.StopToolStripMenuItem.Text = "Stop Players"
        Me.StopToolStripMenuItem.ToolTipText = "Stop the Media Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor."
        'ResetToolStripMenuItem
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ResetToolStripMenuItem.Text = "Reset Players"
        Me.ResetToolStripMenuItem.ToolTipText = "Reset the Media Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear el Reproductor de Música."
        'AnnotationToolStripMenuItem
        Me.AnnotationToolStripMenuItem.Name = "AnnotationToolStripMenuItem"
        Me.AnnotationToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.AnnotationToolStripMenuItem.Text = "Annotation"
        'WebJukeToolStripMenuItem
        Me.WebJukeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WebViewIIIToolStripMenuItem, Me.WebViewIIIToolStripMenuItem1, Me.WebViewIVToolStripMenuItem, Me.WebViewVToolStripMenuItem, Me.WebViewVIToolStripMenuItem, Me.WithVideoBackgroundToolStripMenuItem, Me.WebViewVIIIToolStripMenuItem, Me.RandomToolStripMenuItem})
        Me.WebJukeToolStripMenuItem.Name = "WebJukeToolStripMenuItem"
        Me.WebJukeToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.WebJukeToolStripMenuItem.Text = "Scenarios Collage"
        'WebViewIIIToolStripMenuItem
        Me.WebViewIIIToolStripMenuItem.Name = "WebViewIIIToolStripMenuItem"
        Me.WebViewIIIToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.WebViewIIIToolStripMenuItem.Text = "Scenario I"
        'WebViewIIIToolStripMenuItem1
        Me.WebViewIIIToolStripMenuItem1.Name = "WebViewIIIToolStripMenuItem1"
        Me.WebViewIIIToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.WebViewIIIToolStripMenuItem1.Text = "Scenario II"
        'WebViewIVToolStripMenuItem
        Me.WebViewIVToolStripMenuItem.Name = "WebViewIVToolStripMenuItem"
        Me.WebViewIVToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.WebViewIVToolStripMenuItem.Text = "Scenario III"
        'WebViewVToolStripMenuItem
        Me.WebViewVToolStripMenuItem.Name = "WebViewVToolStripMenuItem"
        Me.WebViewVToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.WebViewVToolStripMenuItem.Text = "Scenario IV"
        'WebViewVIToolStripMenuItem
        Me.WebViewVIToolStripMenuItem.Name = "WebViewVIToolStripMenuItem"
        Me.WebViewVIToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.WebViewVIToolStripMenuItem.Text = "Scenario V"
        'WithVideoBackgroundToolStripMenuItem
        Me.WithVideoBackgroundToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutomaticToolStripMenuItem, Me.AddToolStripMenuItem})
        Me.WithVideoBackgroundToolStripMenuItem.Name = "WithVideoBackgroundToolStripMenuItem"
        Me.WithVideoBackgroundToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.WithVideoBackgroundToolStripMenuItem.Text = "Scenario VI"
        'AutomaticToolStripMenuItem
        Me.AutomaticToolStripMenuItem.Name = "AutomaticToolStripMenuItem"
        Me.AutomaticToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.AutomaticToolStripMenuItem.Text = "Now Playing Selection"
        'AddToolStripMenuItem
        Me.AddToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YouAddTheVideosToolStripMenuItem})
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.AddToolStripMenuItem.Text = "You Collage Preview"
        'YouAddTheVideosToolStripMenuItem
        Me.YouAddTheVideosToolStripMenuItem.Name = "YouAddTheVideosToolStripMenuItem"
        Me.YouAddTheVideosToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.YouAddTheVideosToolStripMenuItem.Text = "Add Selection"
        'WebViewVIIIToolStripMenuItem
        Me.WebViewVIIIToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PicturesPanoramaToolStripMenuItem})
        Me.WebViewVIIIToolStripMenuItem.Name = "WebViewVIIIToolStripMenuItem"
        Me.WebViewVIIIToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.WebViewVIIIToolStripMenuItem.Text = "Scenario VII"
        'PicturesPanoramaToolStripMenuItem
        Me.PicturesPanoramaToolStripMenuItem.Name = "PicturesPanoramaToolStripMenuItem"
        Me.PicturesPanoramaToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.PicturesPanoramaToolStripMenuItem.Text = "Pictures Scenario"
        'RandomToolStripMenuItem
        Me.RandomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem3, Me.OffToolStripMenuItem1})
        Me.RandomToolStripMenuItem.Name = "RandomToolStripMenuItem"
        Me.RandomToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.RandomToolStripMenuItem.Text = "Timed Scenario"
        'OnToolStripMenuItem3
        Me.OnToolStripMenuItem3.Name = "OnToolStripMenuItem3"
        Me.OnToolStripMenuItem3.Size = New System.Drawing.Size(91, 22)
        Me.OnToolStripMenuItem3.Text = "On"
        'OffToolStripMenuItem1
        Me.OffToolStripMenuItem1.Name = "OffToolStripMenuItem1"
        Me.OffToolStripMenuItem1.Size = New System.Drawing.Size(91, 22)
        Me.OffToolStripMenuItem1.Text = "Off"
        'WebJukeToolStripMenuItem1
        Me.WebJukeToolStripMenuItem1.Name = "WebJukeToolStripMenuItem1"
        Me.WebJukeToolStripMenuItem1.Size = New System.Drawing.Size(199, 22)
        Me.WebJukeToolStripMenuItem1.Text = "Web Juke"
        'ToolStripMenuItem8
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(199, 22)
        Me.ToolStripMenuItem8.Text = "________________________"
        'ClicToSellSomethingToolStripMenuItem
        Me.ClicToSellSomethingToolStripMenuItem.Name = "ClicToSellSomethingToolStripMenuItem"
        Me.ClicToSellSomethingToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ClicToSellSomethingToolStripMenuItem.Text = "Sell Something"
        'PostToDordaRixToolStripMenuItem
        Me.PostToDordaRixToolStripMenuItem.Name = "PostToDordaRixToolStripMenuItem"
        Me.PostToDordaRixToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.PostToDordaRixToolStripMenuItem.Text = "Post Something"
        'ToolStripMenuItem9
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(199, 22)
        Me.ToolStripMenuItem9.Text = "________________________"
        'VideoCollageToolStripMenuItem
        Me.VideoCollageToolStripMenuItem.Name = "VideoCollageToolStripMenuItem"
        Me.VideoCollageToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.VideoCollageToolStripMenuItem.Text = "Auto Selections Collage"
        Me.VideoCollageToolStripMenuItem.ToolTipText = "Automatic Video Collage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Collage Automático de Videos."
        'ToolStripMenuItem5
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(199, 22)
        Me.ToolStripMenuItem5.Text = "________________________"
        'RegisterToolStripMenuItem
        Me.RegisterToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegisterToolStripMenuItem.Name = "RegisterToolStripMenuItem"
        Me.RegisterToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.RegisterToolStripMenuItem.Text = "Register"
        'SignInToolStripMenuItem
        Me.SignInToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignInToolStripMenuItem.Name = "SignInToolStripMenuItem"
        Me.SignInToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SignInToolStripMenuItem.Text = "Login"
        'Facelnk
        Me.Facelnk.Location = New System.Drawing.Point(65, 263)
        Me.Facelnk.Name = "Facelnk"
        Me.Facelnk.Size = New System.Drawing.Size(192, 20)
        Me.Facelnk.TabIndex = 1263
        Me.Facelnk.Visible = False
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.PiclistboxLbQty1)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(64, 147)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(88, 23)
        Me.GroupBox4.TabIndex = 1668
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Visible = False
        'PiclistboxLbQty1
        Me.PiclistboxLbQty1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty1.AutoSize = True
        Me.PiclistboxLbQty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty1.Location = New System.Drawing.Point(4, 10)
        Me.PiclistboxLbQty1.Name = "PiclistboxLbQty1"
        Me.PiclistboxLbQty1.Size = New System.Drawing.Size(9, 9)
        Me.PiclistboxLbQty1.TabIndex = 102
        Me.PiclistboxLbQty1.Text = "0"
        'Timer8
        Me.Timer8.Interval = 1000
        'randomnum
        Me.randomnum.AutoSize = True
        Me.randomnum.BackColor = System.Drawing.Color.White
        Me.randomnum.Location = New System.Drawing.Point(65, 242)
        Me.randomnum.Name = "randomnum"
        Me.randomnum.Size = New System.Drawing.Size(39, 13)
        Me.randomnum.TabIndex = 1669
        Me.randomnum.Text = "Label6"
        Me.randomnum.Visible = False
        'PicturesQty
        Me.PicturesQty.Controls.Add(Me.Label6)
        Me.PicturesQty.ForeColor = System.Drawing.Color.White
        Me.PicturesQty.Location = New System.Drawing.Point(297, 12)
        Me.PicturesQty.Name = "PicturesQty"
        Me.PicturesQty.Size = New System.Drawing.Size(88, 23)
        Me.PicturesQty.TabIndex = 1669
        Me.PicturesQty.TabStop = False
        Me.PicturesQty.Visible = False
        'Label6
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(9, 9)
        Me.Label6.TabIndex = 102
        Me.Label6.Text = "0"
        'Timer9
        Me.Timer9.Interval = 10000
        'Timer10
        Me.Timer10.Interval = 450000
        'Timer11
        Me.Timer11.Interval = 300000
        'Timer12
        Me.Timer12.Interval = 1000
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.PiclistboxLbQty2)
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.Location = New System.Drawing.Point(64, 170)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(88, 23)
        Me.GroupBox6.TabIndex = 1669
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Visible = False
        'PiclistboxLbQty2
        Me.PiclistboxLbQty2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty2.AutoSize = True
        Me.PiclistboxLbQty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty2.Location = New System.Drawing.Point(4, 10)
        Me.PiclistboxLbQty2.Name = "PiclistboxLbQty2"
        Me.PiclistboxLbQty2.Size = New System.Drawing.Size(9, 9)
        Me.PiclistboxLbQty2.TabIndex = 102
        Me.PiclistboxLbQty2.Text = "0"
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.PiclistboxLbQty3)
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.Location = New System.Drawing.Point(64, 190)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(88, 23)
        Me.GroupBox7.TabIndex = 1669
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Visible = False
        'PiclistboxLbQty3
        Me.PiclistboxLbQty3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty3.AutoSize = True
        Me.PiclistboxLbQty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty3.Location = New System.Drawing.Point(4, 10)
        Me.PiclistboxLbQty3.Name = "PiclistboxLbQty3"
        Me.PiclistboxLbQty3.Size = New System.Drawing.Size(9, 9)
        Me.PiclistboxLbQty3.TabIndex = 102
        Me.PiclistboxLbQty3.Text = "0"
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.PiclistboxLbQty4)
        Me.GroupBox8.ForeColor = System.Drawing.Color.White
        Me.GroupBox8.Location = New System.Drawing.Point(64, 211)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(88, 23)
        Me.GroupBox8.TabIndex = 1669
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Visible = False
        'PiclistboxLbQty4
        Me.PiclistboxLbQty4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty4.AutoSize = True
        Me.PiclistboxLbQty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty4.Location = New System.Drawing.Point(4, 10)
        Me.PiclistboxLbQty4.Name = "PiclistboxLbQty4"
        Me.PiclistboxLbQty4.Size = New System.Drawing.Size(9, 9)
        Me.PiclistboxLbQty4.TabIndex = 102
    End Sub

End Class
