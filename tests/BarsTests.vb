Imports System.Reflection
Imports DevExpress.XtraBars

''' <summary>The bars as the BarManager builds them: skins menu, calculator bar, and changes made after the build.</summary>
Public Class BarsTests
    ''' <summary>Every ToolStripItem in the window's bars and menus that shows the bar item.</summary>
    Private Shared Function ViewsOf(ByVal form As Verbum.frmMain, ByVal item As BarItem) As List(Of ToolStripItem)
        Dim found As New List(Of ToolStripItem)
        ' The delegate is declared as Nothing first so that the lambda assigned to it can call
        ' itself for nested drop-downs.
        Dim walk As Action(Of ToolStripItemCollection) = Nothing
        walk = Sub(items)
                   For Each i As ToolStripItem In items
                       ' A view is matched by reference: the shown ToolStripItem carries its bar
                       ' item in Tag.
                       If i.Tag Is item Then found.Add(i)
                       ' Items inside submenus are found too, at any depth, because each
                       ' drop-down's items are walked in turn.
                       If TypeOf i Is ToolStripDropDownItem Then walk(DirectCast(i, ToolStripDropDownItem).DropDownItems)
                   Next
               End Sub
        ' Only the strips docked at the top and bottom are searched, so bars docked elsewhere
        ' would not be found.
        For Each strip In {form.barDockControlTop, form.barDockControlBottom}.SelectMany(Function(d) d.Controls.OfType(Of ToolStrip)())
            walk(strip.Items)
        Next
        Return found
    End Function

    <Fact>
    Public Sub ChoosingASkinRecoloursTheWindowAndChecksOnlyThatSkin()
        Using form = AppStart.StartMainForm()
            Dim skins = form.mSkins.ItemLinks.Select(Function(l) DirectCast(l.Item, BarCheckItem)).ToList()
            Assert.True(skins.Count >= 6)
            Dim chosen = skins.Last()
            Dim before = form.BackColor
            ' Single also asserts that the skin is shown exactly once in the bars and menus.
            ViewsOf(form, chosen).Single().PerformClick()
            Assert.NotEqual(before, form.BackColor)
            Assert.Equal(form.BackColor, form.barDockControlTop.BackColor)
            ' Only the chosen skin may end up checked, so choosing one must uncheck the others.
            Assert.Equal({chosen}, skins.Where(Function(s) s.Checked))
            Assert.True(DirectCast(ViewsOf(form, chosen).Single(), ToolStripMenuItem).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub CalculatorEvaluatesArithmeticOnEnterAndKeepsTheValueForJunk()
        Using form = AppStart.StartMainForm()
            Dim box = DirectCast(ViewsOf(form, form.BarCalculator).Single(), ToolStripControlHost).Control
            ' OnKeyDown is protected, so it is invoked by reflection to press Enter without focus
            ' or a message loop.
            Dim pressEnter = Sub() GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {New KeyEventArgs(Keys.Enter)})
            box.Text = "2*(3+4)"
            pressEnter()
            Assert.Equal(14, Convert.ToInt32(form.BarCalculator.EditValue))
            Assert.Equal("14", box.Text)
            ' Text that is not arithmetic leaves EditValue and the box at the last good value, 14.
            box.Text = "two plus"
            pressEnter()
            Assert.Equal(14, Convert.ToInt32(form.BarCalculator.EditValue))
            Assert.Equal("14", box.Text)
            ' 100000*100000 = 10000000000, more than Int32.MaxValue of 2147483647, so the result
            ' must be computed in a wider type to come out whole.
            box.Text = "100000*100000" ' past Int32
            pressEnter()
            Assert.Equal("10000000000", box.Text)
            ' 7/2 gives 3.5, not 3, so division here is not integer division; 3.5 + 0.25 shows as
            ' "3.75".
            box.Text = "7/2+0.25"
            pressEnter()
            Assert.Equal("3.75", box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HiddenBarLeavesItsEdgeAndShowsAgain()
        Using form = AppStart.StartMainForm()
            ' The ToolStrip that owns the iGoPHeader button stands for the bar, which is hidden at
            ' the start.
            Dim strip = ViewsOf(form, form.iGoPHeader).OfType(Of ToolStripButton)().Single().Owner
            Dim height = form.barDockControlTop.Height
            Assert.False(strip.Visible)
            form.HFBar.Visible = True
            Assert.True(strip.Visible)
            ' The top dock control grows again to make room for the bar once it is shown.
            Assert.True(form.barDockControlTop.Height > height)
        End Using
    End Sub

    <Fact>
    Public Sub ChangesAfterTheBuildShowOnEveryShownItem()
        Using form = AppStart.StartMainForm()
            Dim extra As New BarButtonItem With {.Caption = "Extra"}
            Dim clicks = 0
            AddHandler extra.ItemClick, Sub() clicks += 1
            ' The item is added after the bars were built, so the test checks that it still
            ' reaches the submenu and that a click there raises ItemClick.
            form.mSpellLng.AddItem(extra)
            Dim shown = DirectCast(ViewsOf(form, form.mSpellLng).Single(), ToolStripMenuItem).DropDownItems.Cast(Of ToolStripItem)().Single(Function(i) i.Text = "Extra")
            shown.PerformClick()
            Assert.Equal(1, clicks)

            Dim spelling = ViewsOf(form, form.iSpellCheck)
            Assert.Equal(2, spelling.Count) ' Tools menu and tool bar
            form.iSpellCheck.Enabled = False
            ' Disabling the bar item must disable every view of it, not just one.
            Assert.All(spelling, Sub(v) Assert.False(v.Enabled))

            Dim auto = ViewsOf(form, form.iSpellAUT)
            auto.OfType(Of ToolStripButton)().Single().PerformClick()
            Assert.False(form.iSpellAUT.Checked)
            ' ToolStripItem has no Checked member, so the cast to Object makes a late-bound call
            ' that reaches Checked on both the button and the menu item.
            Assert.All(auto, Sub(v) Assert.False(CType(v, Object).Checked))
        End Using
    End Sub
End Class
