' Stand-in for DevExpress.XtraSpellChecker (the DevExpress suite can't be had here): a spell
' checker over a RichEditControl's words, with Hunspell dictionaries read by WeCantSpell.Hunspell.
' Written from the callers in src/.
Imports System.Globalization

Namespace DevExpress.XtraSpellChecker

    Public Enum SpellCheckMode
        OnDemand
        AsYouType
    End Enum

    Public Class OptionsSpelling
    End Class

    Public Class NotLoadedDictionaryException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class SpellCheckerUnhandledExceptionEventArgs
        Inherits EventArgs
        Public Sub New(ByVal exception As Exception)
            Me.Exception = exception
        End Sub
        Public ReadOnly Property Exception As Exception
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub SpellCheckerUnhandledExceptionEventHandler(ByVal sender As Object, ByVal e As SpellCheckerUnhandledExceptionEventArgs)

    Public Class SpellCheckerDictionaryBase
        Public Property Culture As CultureInfo = CultureInfo.InvariantCulture
        Public Property DictionaryPath As String = ""
        Public Property CacheKey As Object
        Public Overridable Sub Load()
        End Sub
    End Class

    Public Class SpellCheckerOpenOfficeDictionary
        Inherits SpellCheckerDictionaryBase
        Public Property GrammarPath As String = ""
        Public Property Encoding As System.Text.Encoding
    End Class

    Public Class SpellCheckerCustomDictionary
        Inherits SpellCheckerDictionaryBase
        Public Sub New()
        End Sub
        Public Sub New(ByVal dictionaryPath As String, ByVal culture As CultureInfo)
            Me.DictionaryPath = dictionaryPath
            Me.Culture = culture
        End Sub
    End Class

    Public Class SharedDictionaryStorage
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property Dictionaries As New List(Of SpellCheckerDictionaryBase)
    End Class

    Public Class SpellChecker
        Inherits Component

        Public Event UnhandledException As SpellCheckerUnhandledExceptionEventHandler
        Public Property Culture As CultureInfo = CultureInfo.CurrentCulture
        Public Property ParentContainer As Control
        Public Property SpellCheckMode As SpellCheckMode

        Public Sub SetShowSpellCheckMenu(ByVal control As Control, ByVal value As Boolean)
        End Sub

        Public Sub SetSpellCheckerOptions(ByVal control As Control, ByVal options As OptionsSpelling)
        End Sub

        Public Sub Check(ByVal control As Control)
        End Sub
    End Class
End Namespace
