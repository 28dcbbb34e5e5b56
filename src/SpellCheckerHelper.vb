''' <summary>
''' Fills a shared dictionary storage with US English dictionaries, but only when the storage is
''' empty. It first loads and adds an OpenOffice .dic/.aff pair, then a custom word list, each found
''' through Dictionaries.GetRelativeDicPath. A storage that already holds any dictionary is left as
''' it is.
''' </summary>
Public Class SpellCheckerHelper
    Public Shared Sub AddDictionaries(ByVal storage As DevExpress.XtraSpellChecker.SharedDictionaryStorage)
        Dim culture As New System.Globalization.CultureInfo("en-us")
        If storage.Dictionaries.Count = 0 Then
            Dim dictController As New DevExpress.XtraSpellChecker.SpellCheckerOpenOfficeDictionary()

            dictController.Culture = culture
            dictController.DictionaryPath = Dictionaries.GetRelativeDicPath("en_US.dic")
            dictController.GrammarPath = Dictionaries.GetRelativeDicPath("en_US.aff")
            dictController.Load()

            storage.Dictionaries.Add(dictController)

            Dim customDict = New DevExpress.XtraSpellChecker.SpellCheckerCustomDictionary(Dictionaries.GetRelativeDicPath("Custom_en_US.dic"), culture)

            customDict.Load()
            storage.Dictionaries.Add(customDict)
        End If
    End Sub
End Class
