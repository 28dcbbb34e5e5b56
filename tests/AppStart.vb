Imports System.Reflection

''' <summary>
''' Builds the program's windows the way its start does: My.Application creates the splash screen,
''' then the main form, which reads that splash while it is built.
''' </summary>
Public Module AppStart
    Private ReadOnly AppType As Type = GetType(Verbum.frmMain).Assembly.GetType("Verbum.My.MyApplication")
    Private ReadOnly App As Object = GetType(Verbum.frmMain).Assembly.GetType("Verbum.My.MyProject").GetProperty("Application", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)

    Private Sub Run(ByVal method As String)
        AppType.GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(App, Nothing)
    End Sub

    Public Function Splash() As Form
        Return CType(AppType.GetProperty("SplashScreen").GetValue(App), Form)
    End Function

    ''' <summary>A new main window, built after the splash and shown, as the start shows it.</summary>
    Public Function StartMainForm() As Verbum.frmMain
        If Splash() Is Nothing OrElse Splash().IsDisposed Then Run("OnCreateSplashScreen")
        Run("OnCreateMainForm")
        Dim form = CType(AppType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(App), Verbum.frmMain)
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>The text of the main window's document: the RichTextBox inside DocMain.</summary>
    Public Function Document(ByVal form As Verbum.frmMain) As RichTextBox
        Return form.DocMain.Controls.OfType(Of RichTextBox)().Single()
    End Function
End Module
