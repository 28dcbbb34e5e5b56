<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time, as the assembly attribute sets, because each starts the main form and
''' shares Application state.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartBuildsMainWindowAfterSplashWithMenusAndBars()
        Using form = AppStart.StartMainForm()
            ' A full progress bar shows the splash finished loading before the window was
            ' returned.
            Dim splash = CType(AppStart.Splash(), Verbum.frmSplashScreen)
            Assert.Equal(100, splash.prLoad.Value)
            Dim menu = form.barDockControlTop.Controls.OfType(Of MenuStrip)().Single()
            Assert.Equal({"File", "Edit", "Insert", "View", "Table", "Tools"}, menu.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text.Replace("&", "")).ToArray())
            Assert.True(form.barDockControlTop.Controls.OfType(Of ToolStrip)().Count() > 4)
            ' The status strip is the bottom ToolStrip holding an item that reads "100%".
            Dim status = form.barDockControlBottom.Controls.OfType(Of ToolStrip)().First(Function(t) t.Items.Cast(Of ToolStripItem)().Any(Function(i) i.Text = "100%"))
            Assert.NotNull(status)
        End Using
    End Sub
End Class
