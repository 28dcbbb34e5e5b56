' Stand-in for DevExpress.XtraRichEdit (the DevExpress suite can't be had here): the page header and footer of the
' RichEditControl. Written from the callers in src/.
Namespace DevExpress.XtraRichEdit
    Partial Public Class RichEditControl
        Public Event StartHeaderFooterEditing As HeaderFooterEditingEventHandler
        Public Event FinishHeaderFooterEditing As HeaderFooterEditingEventHandler

        ''' <summary>The document's header and footer text (one page style, as printed on every page).</summary>
        Private mHeader As String = "", mFooter As String = ""
        ''' <summary>While one of them is edited: True for the header, False for the footer; else Nothing.</summary>
        Private mEditingHeader As Boolean?
        ''' <summary>The body, set aside while the header or footer is in the text box.</summary>
        Private mBodyRtf As String, mBodyText As String

        Private Sub RegisterHeaderFooterCommands()
            Commands("EditPageHeader") = Sub(v) EditHeaderFooter(True)
            Commands("EditPageFooter") = Sub(v) EditHeaderFooter(False)
            Commands("GoToPageHeader") = Sub(v) If mEditingHeader.HasValue Then EditHeaderFooter(True)
            Commands("GoToPageFooter") = Sub(v) If mEditingHeader.HasValue Then EditHeaderFooter(False)
            ' One section: the header comes before the footer, and there is nothing past either.
            Commands("GoToPreviousHeaderFooter") = Commands("GoToPageHeader")
            Commands("GoToNextHeaderFooter") = Commands("GoToPageFooter")
            Commands("ClosePageHeaderFooter") = Sub(v) CloseHeaderFooter()
        End Sub

        ''' <summary>Puts the header (or footer) text in the text box, keeping the body (or the other part) aside.</summary>
        Private Sub EditHeaderFooter(ByVal header As Boolean)
            Dim starting = Not mEditingHeader.HasValue
            If starting Then
                mBodyRtf = mTextBox.Rtf
                mBodyText = mTextBox.Text
            Else
                StoreHeaderFooter()
            End If
            mEditingHeader = header
            mTextBox.Text = If(header, mHeader, mFooter)
            mTextBox.ClearUndo()
            If starting Then RaiseEvent StartHeaderFooterEditing(Me, New HeaderFooterEditingEventArgs())
        End Sub

        Private Sub StoreHeaderFooter()
            If mEditingHeader.Value Then mHeader = mTextBox.Text Else mFooter = mTextBox.Text
        End Sub

        Private Sub CloseHeaderFooter()
            If Not mEditingHeader.HasValue Then Return
            StoreHeaderFooter()
            mEditingHeader = Nothing
            LoadRtf(mBodyRtf, mBodyText)
            mTextBox.ClearUndo()
            RaiseEvent FinishHeaderFooterEditing(Me, New HeaderFooterEditingEventArgs())
        End Sub

        ''' <summary>Called by CreateNewDocument: the new document has no header or footer.</summary>
        Private Sub ClearHeaderFooter()
            mHeader = ""
            mFooter = ""
            If Not mEditingHeader.HasValue Then Return
            mEditingHeader = Nothing
            RaiseEvent FinishHeaderFooterEditing(Me, New HeaderFooterEditingEventArgs())
        End Sub

        ''' <summary>The page's parts as they print: header, body and footer text (also while one is edited).</summary>
        Friend Function PageParts() As String()
            If Not mEditingHeader.HasValue Then Return {mHeader, mTextBox.Text, mFooter}
            Dim header = mEditingHeader.Value
            Return {If(header, mTextBox.Text, mHeader), mBodyText, If(header, mFooter, mTextBox.Text)}
        End Function
    End Class
End Namespace
