' Stand-in for the one extension that the holiday maps take from the outside library
' MilaLia.Core, which can't be had here.
Imports System.Runtime.CompilerServices

Namespace MilaLia.Core.Extensions.Collections

    Public Module DictionaryExtensions

        ''' <summary>The value stored under key, else defaultValue.</summary>
        <Extension>
        Public Function [Try](Of TKey, TValue)(dictionary As IDictionary(Of TKey, TValue), key As TKey, defaultValue As TValue) As TValue
            Dim value As TValue = Nothing
            If dictionary.TryGetValue(key, value) Then Return value
            Return defaultValue
        End Function

    End Module

End Namespace
