' Stand-in for DevExpress.XtraSpellChecker (the DevExpress suite can't be had here): the
' dictionaries and their shared storage. Hunspell dictionaries are read by WeCantSpell.Hunspell; a
' custom dictionary is a plain word list. Written from the callers in src/.
Imports System.Globalization
Imports System.IO
Imports WeCantSpell.Hunspell

Namespace DevExpress.XtraSpellChecker

    Public Class NotLoadedDictionaryException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public MustInherit Class SpellCheckerDictionaryBase
        Public Property Culture As CultureInfo = CultureInfo.InvariantCulture
        Public Property DictionaryPath As String = ""

        ''' <summary>Reads the files; a missing file leaves the dictionary not loaded.</summary>
        Public MustOverride Sub Load()
        Friend Property Loaded As Boolean
        Friend MustOverride Function Contains(ByVal word As String) As Boolean
        Friend Overridable Function Suggest(ByVal word As String) As IEnumerable(Of String)
            Return Enumerable.Empty(Of String)()
        End Function
    End Class

    ''' <summary>A Hunspell dictionary: the word list (.dic) and its affix rules (.aff).</summary>
    Public Class SpellCheckerOpenOfficeDictionary
        Inherits SpellCheckerDictionaryBase
        Private mWords As WordList

        Public Property GrammarPath As String = ""

        Public Overrides Sub Load()
            Loaded = File.Exists(DictionaryPath) AndAlso File.Exists(GrammarPath)
            mWords = If(Loaded, WordList.CreateFromFiles(DictionaryPath, GrammarPath), Nothing)
        End Sub

        Friend Overrides Function Contains(ByVal word As String) As Boolean
            Return mWords.Check(word)
        End Function

        Friend Overrides Function Suggest(ByVal word As String) As IEnumerable(Of String)
            Return mWords.Suggest(word)
        End Function
    End Class

    ''' <summary>The user's words, one a line; words added are appended to the file.</summary>
    Public Class SpellCheckerCustomDictionary
        Inherits SpellCheckerDictionaryBase
        Private ReadOnly mWords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        Public Sub New()
        End Sub

        Public Sub New(ByVal dictionaryPath As String, ByVal culture As CultureInfo)
            Me.DictionaryPath = dictionaryPath
            Me.Culture = culture
        End Sub

        Public Overrides Sub Load()
            mWords.Clear()
            Loaded = File.Exists(DictionaryPath)
            If Loaded Then mWords.UnionWith(File.ReadAllLines(DictionaryPath).Select(Function(w) w.Trim()).Where(Function(w) w <> ""))
        End Sub

        Friend Overrides Function Contains(ByVal word As String) As Boolean
            Return mWords.Contains(word)
        End Function

        Friend Sub AddWord(ByVal word As String)
            File.AppendAllText(DictionaryPath, word & Environment.NewLine)
            mWords.Add(word)
        End Sub
    End Class

    ''' <summary>
    ''' One list of dictionaries for the whole program, whichever storage adds to it, so that every
    ''' SpellChecker sees them.
    ''' </summary>
    Public Class SharedDictionaryStorage
        Inherits Component
        Private Shared ReadOnly mDictionaries As New List(Of SpellCheckerDictionaryBase)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Dictionaries As List(Of SpellCheckerDictionaryBase)
            Get
                Return mDictionaries
            End Get
        End Property

        Friend Shared Function LoadedFor(ByVal culture As CultureInfo) As List(Of SpellCheckerDictionaryBase)
            Return mDictionaries.Where(Function(d) d.Loaded AndAlso d.Culture.Equals(culture)).ToList()
        End Function
    End Class
End Namespace
