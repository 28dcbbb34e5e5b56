Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.UserSkins
Imports DevExpress.XtraBars.Helpers

Partial Public Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Field initializers run before the constructor body, so Splash is already set when New
    ''' reports progress. DirectCast throws if the application's splash screen is some other form
    ''' type, and if no splash screen is configured Splash is Nothing and the progress call in New
    ''' fails.
    ''' </summary>
    Dim Splash As frmSplashScreen = DirectCast(My.Application.SplashScreen, frmSplashScreen)

    'VARIABLES BAJAS DE FRMDOCUMENTO ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

    Public DocSaved, SetPDF As Boolean
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so it can be compared or concatenated before
    ''' a document is named. DocSaved and SetPDF start as False.
    ''' </summary>
    Public DocTitle As String = String.Empty
    'END VARS FRMDOCUMENTO ============================================================================================

    Public Sub New()
        ' Called before InitializeComponent so that the form is built with skinning already
        ' switched on.
        SkinManager.EnableFormSkins()
        Splash.UpdateProgress("Initializing...", 30)
        ' La llamada a InitializeComponent() es necesaria para el diseñador.
        InitializeComponent()
        ' Must follow InitializeComponent, because mSkins is created there and would still be
        ' Nothing before it.
        InitializeSkins()
        SpellCheckerHelper.AddDictionaries(Me.CoreDicStorage)

        ' Ayuda a realizar el diagnóstico del inicio de la aplicación
        ' suponiendo que si ocurre una excepción aquí, se produce un error'
        ' no se controlará fuera del método Inicio de sesión.
        Dim RDEH As New RichEditDemoExceptionsHandler(Me.DocMain)
        ' The handler needs DocMain, which exists only after InitializeComponent. An exception
        ' thrown earlier in this constructor is not covered by it.
        RDEH.Install()

        ' do it for spell-checker
        Dim SCEH As New SpellCheckerExceptionHandler(Me.CoreSpellChk)
        ' Installed separately because the rich-edit handler does not cover the spell checker.
        ' CoreSpellChk is also created by InitializeComponent.
        SCEH.Install()
    End Sub
    Private Sub InitializeSkins()
        ' Both skin sets are registered before the popup menu is built, so the menu can list their
        ' skins. If a Register call is moved after the menu is built, those skins are left out.
        OfficeSkins.Register()
        BonusSkins.Register()
        ' Fills the mSkins submenu with the skins registered so far and lets the user switch the
        ' form's look at run time.
        SkinHelper.InitSkinPopupMenu(Me.mSkins)
    End Sub
End Class
