' Locates a file inside a Dictionaries folder by checking the startup directory and then each of
' up to ten parent directories in turn. It returns the first full path that exists, or an empty
' string.
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.XtraSpellChecker

Public Class Dictionaries
    Public Shared Function GetRelativeDicPath(ByVal sName As String) As String
        sName = "Dictionaries\" & sName
        Dim slash As String = "\"
        Dim path As String = Application.StartupPath
        Dim i As Integer = 0
        While i <= 10
            If File.Exists(path + slash + sName) Then
                Return path + slash + sName
            End If
            slash = slash & "..\"
            i += 1
        End While

        Return ""
    End Function
End Class
