' Handles the main editor form's events: start-up, the spelling-language menu, document commands,
' view zoom, spell-check mode, and the header/footer and table bars. At start-up the form sets the
' spell-check mode and builds the language menu from the dictionary files, reporting progress to
' the splash screen. It then syncs the zoom controls and hooks the zoom events. Picking a language
' loads that language's dictionaries into CoreDicStorage the first time it is chosen and switches
' CoreSpellChk to it. Zoom changes pass both ways between DocMain and zoomTrackBar, and each side
' unhooks the other's handler while it writes, so a change is not echoed back.
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpellChecker
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraEditors.Mask
Imports System.Globalization

Partial Public Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Form Events"
    Protected Overrides Sub OnLoad(e As EventArgs)
        Splash.UpdateProgress("Initializing...", 50)
        ' MyBase.OnLoad raises Load, so frmMain_Load runs inside this call, after the 50% update
        ' and before the zoom setup below.
        MyBase.OnLoad(e)
        ' A zoom factor of 1.0 puts the trackbar at 100 and the caption at "100%".
        Dim zoom As Single = Me.DocMain.ActiveView.ZoomFactor
        UpdateZoomTrackbarCore(zoom)

        UpdateZoomCaption(zoom)

        ' These hooks are attached only after the initial trackbar value has been written.
        SubscribeZoomChangedEvent()
        SubscribeZoomTrackbarEvents()
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Skips dictionary loading and splash updates in the designer, where no startup folder or
        ' splash screen applies.
        If Me.DesignMode Then Return
        ' Applies the current state of the iSpellAUT check item to the spell checker.
        AutoSpellCheckToggle()
        Splash.UpdateProgress("Loading Dictionaries...", 80)
        Me.LoadDictionaries()
        Splash.UpdateProgress("Launching Verbum...", 100)
        HFBar.Visible = False
        DocMain.Focus()
    End Sub
    Public Sub LoadDictionaries()
        '=========================================================
        '================= Code Dictonary Controls ===============
        '========= Loop Items ... Link Items to Event Handlers ===
        '=========================================================
        Dim Dicts As String() = System.IO.Directory.GetFiles(Application.StartupPath & "\Dictionaries\")

        Try
            For Each DicName As String In Dicts
                ' Only main .dic files become menu items, and the EndsWith test is case-sensitive.
                ' Files whose names contain "Custom" are skipped because they are loaded together
                ' with their main dictionary in mSpellLng_ItemsClick.
                If DicName.EndsWith(".dic") AndAlso Path.GetFileName(DicName).Contains("Custom") = False Then
                    Dim barCheckItem1 As New DevExpress.XtraBars.BarCheckItem()
                    barCheckItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
                    barCheckItem1.Caption = GetCaptionByFileName(Path.GetFileNameWithoutExtension(DicName))
                    ' The Tag carries the CultureInfo that mSpellLng_ItemsClick reads back. For
                    ' example, en_ZA.dic gets the caption "English (South African)" and the
                    ' culture en-ZA.
                    barCheckItem1.Tag = GetCultureByName(Path.GetFileNameWithoutExtension(DicName))

                    mSpellLng.AddItem(barCheckItem1)

                    ' ItemClick loads the dictionaries and switches the language, while
                    ' CheckedChanged keeps a single item checked.
                    AddHandler barCheckItem1.ItemClick, New ItemClickEventHandler(AddressOf mSpellLng_ItemsClick)
                    AddHandler barCheckItem1.CheckedChanged, New ItemClickEventHandler(AddressOf barCheckItem_CheckedChanged)
                End If
            Next
        Catch e As Exception
        End Try

    End Sub
    Private Function GetCaptionByFileName(sFName As String) As String
        ' Matching is by substring, tested in this order, so any file name containing "en_US" is
        ' labelled as US English. Names that match none of the three get "Unknown Dictonary".
        If sFName.Contains("en_US") Then
            Return "English (United States)"
        ElseIf sFName.Contains("af_ZA") Then
            Return "Afrikaans"
        ElseIf sFName.Contains("en_ZA") Then
            Return "English (South African)"
        End If

        Return "Unknown Dictonary"
    End Function
    ''' <summary>
    ''' en_US and af_ZA are matched by substring. Any other name that is a culture's, such as
    ''' en_ZA, gets that culture, and the rest get InvariantCulture.
    ''' </summary>
    Private Function GetCultureByName(sC As String) As CultureInfo
        If sC.Contains("en_US") Then
            Return New CultureInfo("en-US")
        ElseIf sC.Contains("af_ZA") Then
            Return New CultureInfo("af-ZA")
        Else
            ' The comparison is exact and case-sensitive after replacing "_" with "-". For
            ' example, "en_ZA" becomes "en-ZA".
            Dim named As CultureInfo = Array.Find(CultureInfo.GetCultures(CultureTypes.AllCultures), Function(c) c.Name = sC.Replace("_", "-"))
            Return If(named, CultureInfo.InvariantCulture)
        End If

    End Function

    ''' <summary>
    ''' Makes sure CoreDicStorage holds dictionaries for the chosen culture, loading them only if
    ''' none exist yet, and then points CoreSpellChk at that culture.
    ''' </summary>
    Private Sub mSpellLng_ItemsClick(sender As Object, e As ItemClickEventArgs)
        MessageBox.Show(e.Item.Caption, "")
        Dim culture As CultureInfo
        Dim dictFound As Boolean = False
        culture = CType(e.Item.Tag, CultureInfo)
        ' A dictionary of any kind with an equal culture counts as a match. So en-US, already
        ' loaded by SpellCheckerHelper if that ran, is not loaded again.
        For Each dic As SpellCheckerDictionaryBase In CoreDicStorage.Dictionaries
            If dic.Culture.Equals(culture) Then
                dictFound = True
            End If
        Next

        If (Not dictFound) Then
            Dim dictController As New SpellCheckerOpenOfficeDictionary()
            ' The path is built from the Tag's culture name rather than through
            ' GetRelativeDicPath, so only the startup folder is searched. For example, af-ZA maps
            ' to Dictionaries\af_ZA.dic and af_ZA.aff.
            dictController.DictionaryPath = Application.StartupPath & "\Dictionaries\" & e.Item.Tag.ToString.Replace("-", "_") & ".dic"
            dictController.GrammarPath = (Application.StartupPath & "\Dictionaries\" & e.Item.Tag.ToString.Replace("-", "_") & ".aff")
            dictController.Culture = culture
            CoreDicStorage.Dictionaries.Add(dictController)
            dictController.Load()

            Dim customDict = New SpellCheckerCustomDictionary()
            ' The matching custom word list follows the same naming, for example Custom_af_ZA.dic.
            customDict.DictionaryPath = Application.StartupPath & "\Dictionaries\Custom_" & e.Item.Tag.ToString.Replace("-", "_") & ".dic"
            customDict.Culture = culture
            CoreDicStorage.Dictionaries.Add(customDict)
            customDict.Load()
        End If

        ' This runs even when the dictionaries were already present, so switching back to a
        ' language reuses what is stored.
        CoreSpellChk.Culture = culture
    End Sub
    ''' <summary>
    ''' Makes the language items act like radio buttons. When one item becomes checked, the first
    ''' other checked item is unchecked. Unchecking that item raises this handler again, but it
    ''' returns at once because that item is no longer checked.
    ''' </summary>
    Private Sub barCheckItem_CheckedChanged(ByVal sender As Object, ByVal e As ItemClickEventArgs)
        Dim item1 As BarCheckItem = TryCast(sender, BarCheckItem)
        If Not item1.Checked Then
            Return
        End If
        For Each itemLink As BarItemLink In mSpellLng.ItemLinks
            Dim item2 As BarCheckItem = TryCast(itemLink.Item, BarCheckItem)
            If item2 IsNot Nothing AndAlso item2 IsNot item1 AndAlso item2.Checked Then
                item2.Checked = False
                Return
            End If
        Next itemLink
    End Sub

#End Region

#Region "CommandEvents"
    Private Sub BarBtnNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnNew.ItemClick
        Me.NewDocument()
    End Sub

    Private Sub NewDocument()
        ' Makes the editor visible before creating the new document.
        DocMain.Visible = True
        DocMain.CreateNewDocument()
    End Sub

    Private Sub BtnSelectAll_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnSelectAll.ItemClick
        Dim cmd As New SelectAllCommand(DocMain)
        cmd.Execute()
    End Sub

    Private Sub PasteSpecial()

    End Sub
#End Region

#Region "ViewEvents"

    ''' <summary>
    ''' Each switch between print layout, draft and simple view resets both the trackbar and the
    ''' caption to 100%.
    ''' </summary>
    Private Sub BtnSimpleView_CheckedChanged(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles BtnPrintLayoutView.CheckedChanged, BtnDraftView.CheckedChanged, BtnSimpleView.CheckedChanged
        UpdateZoomTrackbarCore(1.0F)
        UpdateZoomCaption(1.0F)
    End Sub

    Private Sub UpdateZoomTrackbarCore(ByVal zoomFactor As Single)
        ' The trackbar works in whole percent. For example, a zoom factor of 1.25 becomes 125.
        zoomTrackBar.EditValue = CInt(Math.Round(zoomFactor * 100))
    End Sub
    Private Sub UpdateZoomCaption(ByVal zoomFactor As Single)
        BtnZoom.Caption = String.Format("{0}%", CInt(Math.Round(zoomFactor * 100)))
    End Sub
    Private Sub SubscribeZoomChangedEvent()
        AddHandler DocMain.ZoomChanged, New EventHandler(AddressOf OnZoomChanged)
    End Sub

    ''' <summary>
    ''' Copies a zoom change made in the editor to the trackbar. The trackbar handler is unhooked
    ''' during the write so the new value is not sent back to the editor.
    ''' </summary>
    Private Sub OnZoomChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim zoom As Single = DocMain.ActiveView.ZoomFactor
        UnsubscribeZoomTrackbarEvents()
        UpdateZoomTrackbarCore(zoom)
        SubscribeZoomTrackbarEvents()
    End Sub
    Private Sub UnsubscribeZoomTrackbarEvents()
        ' RemoveHandler with a new delegate works here because delegates to the same method on the
        ' same instance compare equal.
        RemoveHandler zoomTrackBar.Edit.EditValueChanging, New ChangingEventHandler(AddressOf OnZoomTrackBarEditValueChanging)
    End Sub

    Private Sub SubscribeZoomTrackbarEvents()
        AddHandler zoomTrackBar.Edit.EditValueChanging, New ChangingEventHandler(AddressOf OnZoomTrackBarEditValueChanging)
    End Sub
    Private Sub OnZoomTrackBarEditValueChanging(ByVal sender As Object, ByVal e As ChangingEventArgs)
        ' NewValue arrives as an Object, and Fix truncates it to whole percent before the
        ' conversion.
        OnZoomTrackBarEditValueChangedCore(CInt(Fix(e.NewValue)))
    End Sub

    ''' <summary>
    ''' Sets the zoom from the trackbar. For example, 150 becomes ZoomFactor 1.5. OnZoomChanged is
    ''' unhooked so the trackbar is not rewritten, while DocMain_ZoomChanged, bound through Handles,
    ''' still runs and updates the caption.
    ''' </summary>
    Private Sub OnZoomTrackBarEditValueChangedCore(ByVal value As Integer)
        UnsubscribeZoomChangedEvent()

        DocMain.ActiveView.ZoomFactor = value / 100.0F
        SubscribeZoomChangedEvent()
    End Sub
    Private Sub UnsubscribeZoomChangedEvent()
        RemoveHandler DocMain.ZoomChanged, New EventHandler(AddressOf OnZoomChanged)
    End Sub
    ''' <summary>
    ''' This handler is bound through Handles and is not affected by Subscribe/Unsubscribe, so the
    ''' caption follows every zoom change whatever its source.
    ''' </summary>
    Private Sub DocMain_ZoomChanged(sender As Object, e As EventArgs) Handles DocMain.ZoomChanged
        UpdateZoomCaption(DocMain.ActiveView.ZoomFactor)
    End Sub

    Private Sub DocMain_GotFocus(sender As Object, e As EventArgs) Handles DocMain.GotFocus
        ' Shows the table bar only while the selection is inside a table, checked again each time
        ' the editor gains focus.
        TableBar.Visible = DocMain.IsSelectionInTable()

    End Sub
#End Region

#Region "Review Events"
    Private Sub iSpellCheck_ItemClick(sender As Object, e As ItemClickEventArgs) Handles iSpellCheck.ItemClick
        CoreSpellChk.Check(DocMain)
    End Sub

    Private Sub iSpellAUT_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles iSpellAUT.CheckedChanged
        AutoSpellCheckToggle()
    End Sub
    Private Sub AutoSpellCheckToggle()
        ' Checked means errors are marked while typing. Unchecked leaves checking to the
        ' iSpellCheck button.
        If (iSpellAUT.Checked) Then
            CoreSpellChk.SpellCheckMode = SpellCheckMode.AsYouType
        Else
            CoreSpellChk.SpellCheckMode = SpellCheckMode.OnDemand
        End If
    End Sub
#End Region

#Region "InsertEvents"

    Private Sub iEditPageHeader_ItemClick(sender As Object, e As ItemClickEventArgs) Handles iEditPageHeader.ItemClick, iEditPageFooter.ItemClick
        ' Both the header and the footer command show the same header/footer bar.
        HFBar.Visible = True
    End Sub
    Private Sub DocMain_StartHeaderFooterEditing(sender As Object, e As HeaderFooterEditingEventArgs) Handles DocMain.StartHeaderFooterEditing
        HFBar.Visible = True
    End Sub
    Private Sub DocMain_FinishHeaderFooterEditing(sender As Object, e As HeaderFooterEditingEventArgs) Handles DocMain.FinishHeaderFooterEditing
        HFBar.Visible = False
    End Sub
#End Region

#Region "Contextual Groups"
    Private Sub DocMain_SelectionChanged(sender As Object, e As EventArgs) Handles DocMain.SelectionChanged
        ' Skips toggling the table bar while the user is customizing the bars.
        If (Not CoreBarManager.Bars.Manager.IsCustomizing) Then
            TableBar.Visible = DocMain.IsSelectionInTable()
        End If
    End Sub
#End Region

    Private Sub DocMain_ReadOnlyChanged(sender As Object, e As EventArgs) Handles DocMain.ReadOnlyChanged
        ' Both spelling commands are disabled while the document is read-only.
        iSpellCheck.Enabled = (Not DocMain.ReadOnly)
        iSpellAUT.Enabled = (Not DocMain.ReadOnly)
    End Sub

End Class
