' Stand-in for DevExpress.XtraRichEdit (the DevExpress suite can't be had here): the plain dialogs of the
' RichEditControl's table and printing commands. Written from the callers in src/.
Namespace DevExpress.XtraRichEdit
    ''' <summary>Asks for the columns and rows of a new table.</summary>
    Friend Class InsertTableForm
        Inherits Form
        Private ReadOnly mColumns As New NumericUpDown() With {.Minimum = 1, .Maximum = 63, .Value = 2, .Location = New Point(140, 10), .Width = 70}
        Private ReadOnly mRows As New NumericUpDown() With {.Minimum = 1, .Maximum = 500, .Value = 2, .Location = New Point(140, 40), .Width = 70}

        Public Sub New()
            Text = "Insert Table"
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterParent
            ClientSize = New Size(225, 110)
            Dim ok As New Button() With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(55, 75)}
            Dim cancel As New Button() With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(140, 75), .Width = 70}
            Controls.AddRange({New Label() With {.Text = "Number of columns:", .Location = New Point(10, 12), .AutoSize = True}, mColumns,
                               New Label() With {.Text = "Number of rows:", .Location = New Point(10, 42), .AutoSize = True}, mRows, ok, cancel})
            AcceptButton = ok
            CancelButton = cancel
        End Sub

        ''' <summary>The columns (Width) and rows (Height) chosen, or Size.Empty when cancelled.</summary>
        Public Shared Function Ask(ByVal owner As IWin32Window) As Size
            Using form As New InsertTableForm()
                If form.ShowDialog(owner) <> DialogResult.OK Then Return Size.Empty
                Return New Size(CInt(form.mColumns.Value), CInt(form.mRows.Value))
            End Using
        End Function
    End Class

    ''' <summary>Shows the pages as they print, one picture a page, with Print and Close.</summary>
    Friend Class PrintPreviewForm
        Inherits Form

        Public Sub New(ByVal pages As List(Of Bitmap), ByVal print As Action)
            Text = "Print Preview"
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterScreen
            Size = New Size(760, 820)
            Dim view As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.DimGray, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
            For Each page In pages
                ' Pages show at a fixed three fifths of their bitmap size with no zoom control,
                ' whereas the DevExpress print preview window lets the user zoom.
                view.Controls.Add(New PictureBox() With {.Image = page, .SizeMode = PictureBoxSizeMode.Zoom, .Size = New Size(page.Width * 3 \ 5, page.Height * 3 \ 5), .Margin = New Padding(20)})
            Next
            Dim tools As New ToolStrip()
            tools.Items.Add("Print...", Nothing, Sub() print())
            tools.Items.Add("Close", Nothing, Sub() Close())
            tools.Items.Add(New ToolStripLabel(pages.Count & If(pages.Count = 1, " page", " pages")))
            Controls.Add(view)
            Controls.Add(tools)
            AddHandler FormClosed, Sub() pages.ForEach(Sub(p) p.Dispose())
        End Sub

        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            If keyData = Keys.Escape Then Close() : Return True
            Return MyBase.ProcessDialogKey(keyData)
        End Function
    End Class
End Namespace
