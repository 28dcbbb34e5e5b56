' Stand-in for DevExpress.XtraRichEdit (the DevExpress suite can't be had here): protection, page setup and printing of the
' RichEditControl. Written from the callers in src/.
Imports System.Drawing.Printing

Namespace DevExpress.XtraRichEdit
    Partial Public Class RichEditControl
        Public Event ReadOnlyChanged As EventHandler

        Private mReadOnly As Boolean
        ''' <summary>A protected document: the text box takes no typing, and ReadOnlyChanged tells the change.</summary>
        Public Property [ReadOnly] As Boolean
            Get
                Return mReadOnly
            End Get
            Set(ByVal value As Boolean)
                If value = mReadOnly Then Return
                mReadOnly = value
                mTextBox.ReadOnly = value
                RaiseEvent ReadOnlyChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' The page setup, in hundredths of an inch. Kept here and handed to the PrintDocument when it
        ''' prints, because on Mono the PageSettings getters throw while no printer is installed.
        ''' </summary>
        Private mMargins As New Margins(100, 100, 100, 100)
        Private mLandscape As Boolean
        Private ReadOnly mPrintDocument As New PrintDocument()
        Private mPrintParts As String(), mPrintFrom As Integer

        Private Sub RegisterPageCommands()
            Commands("ProtectDocument") = Sub(v) [ReadOnly] = True
            Commands("UnprotectDocument") = Sub(v) [ReadOnly] = False
            Commands("SetNormalSectionPageMargins") = Sub(v) mMargins = New Margins(100, 100, 100, 100)
            Commands("SetNarrowSectionPageMargins") = Sub(v) mMargins = New Margins(50, 50, 50, 50)
            Commands("SetModerateSectionPageMargins") = Sub(v) mMargins = New Margins(75, 75, 100, 100)
            Commands("SetWideSectionPageMargins") = Sub(v) mMargins = New Margins(200, 200, 100, 100)
            Commands("SetPortraitPageOrientation") = Sub(v) mLandscape = False
            Commands("SetLandscapePageOrientation") = Sub(v) mLandscape = True
            Commands("PrintPreview") = Sub(v)
                                           Using preview As New PrintPreviewForm(PreviewPages(), Sub() RunCommand("Print", Nothing))
                                               preview.ShowDialog(FindForm())
                                           End Using
                                       End Sub
            Commands("Print") = Sub(v)
                                    Using dialog As New PrintDialog() With {.Document = mPrintDocument}
                                        If dialog.ShowDialog(FindForm()) = DialogResult.OK Then PrintNow()
                                    End Using
                                End Sub
            Commands("QuickPrint") = Sub(v) PrintNow()
            AddHandler mPrintDocument.BeginPrint, Sub(s, e)
                                                      mPrintParts = PageParts()
                                                      mPrintFrom = 0
                                                  End Sub
            ' Mono's printer Graphics draws a unit as a point (1/72 in), though its page bounds are in
            ' hundredths of an inch; so the page is painted in points, on the paper PrintNow gave.
            AddHandler mPrintDocument.PrintPage, Sub(s, e)
                                                     Dim paper = e.PageSettings.PaperSize
                                                     mPrintFrom = PaintPage(e.Graphics, paper.Width, paper.Height, 0.72F, mPrintParts, mPrintFrom)
                                                     e.HasMorePages = mPrintFrom < mPrintParts(1).Length
                                                 End Sub
        End Sub

        ''' <summary>
        ''' Prints at once; with no printer installed the PrintDocument throws InvalidPrinterException.
        ''' A landscape page goes out as the turned paper, upright: given Landscape, Mono hands CUPS its
        ''' landscape option, and CUPS then turns each page after the first once more.
        ''' </summary>
        Private Sub PrintNow()
            Dim paper = mPrintDocument.DefaultPageSettings.PaperSize
            Dim narrow = Math.Min(paper.Width, paper.Height), tall = Math.Max(paper.Width, paper.Height)
            mPrintDocument.DefaultPageSettings.PaperSize = New PaperSize(paper.PaperName, If(mLandscape, tall, narrow), If(mLandscape, narrow, tall))
            mPrintDocument.DefaultPageSettings.Margins = CType(mMargins.Clone(), Margins)
            mPrintDocument.Print()
        End Sub

        ''' <summary>The pages on US Letter paper (8.5 x 11 in) of the page setup, at 100 pixels an inch.</summary>
        Private Function PreviewPages() As List(Of Bitmap)
            Dim parts = PageParts(), from = 0, pages As New List(Of Bitmap)
            Do
                Dim image As New Bitmap(If(mLandscape, 1100, 850), If(mLandscape, 850, 1100))
                image.SetResolution(100, 100)
                Using g = Graphics.FromImage(image)
                    g.Clear(Color.White)
                    from = PaintPage(g, image.Width, image.Height, 1, parts, from)
                End Using
                pages.Add(image)
            Loop While from < parts(1).Length
            Return pages
        End Function

        ''' <summary>
        ''' Paints one page (width and height in hundredths of an inch) in units of scale hundredths of an
        ''' inch: the header in the top margin, the body's plain text from the given index wrapped in the
        ''' margins, the footer in the bottom margin. Returns where the next page begins.
        ''' </summary>
        Private Function PaintPage(ByVal g As Graphics, ByVal width As Integer, ByVal height As Integer, ByVal scale As Single, ByVal parts As String(), ByVal from As Integer) As Integer
            Dim page As New RectangleF(0, 0, width * scale, height * scale)
            Dim margins = RectangleF.FromLTRB(mMargins.Left * scale, mMargins.Top * scale, page.Width - mMargins.Right * scale, page.Height - mMargins.Bottom * scale)
            Dim font = mTextBox.Font
            ' NoClip: on Mono's printer Graphics a string's clip stays on and cuts the strings drawn after it.
            Using centred As New StringFormat(StringFormatFlags.NoClip) With {.LineAlignment = StringAlignment.Center},
                  body As New StringFormat(StringFormatFlags.LineLimit Or StringFormatFlags.NoClip)
                body.SetTabStops(0, {50 * scale}) ' half an inch
                g.DrawString(parts(0), font, Brushes.Black, RectangleF.FromLTRB(margins.Left, page.Top, margins.Right, margins.Top), centred)
                g.DrawString(parts(2), font, Brushes.Black, RectangleF.FromLTRB(margins.Left, margins.Bottom, margins.Right, page.Bottom), centred)
                Dim rest = parts(1).Substring(from), fitted, lines As Integer
                g.MeasureString(rest, font, margins.Size, body, fitted, lines)
                g.DrawString(rest.Substring(0, fitted), font, Brushes.Black, margins, body)
                Return from + If(rest.Length = 0, 0, Math.Max(fitted, 1))
            End Using
        End Function
    End Class
End Namespace
