' Stand-in for the maker's library InovarMais.Core, which cannot be had here: the members that
' the project's files call, each doing its work.
Imports System.Runtime.CompilerServices

Namespace InovarMais.Core.Extensions

    Public Module StringExtensions
        <Extension>
        Public Function NullOrEmpty(value As String) As Boolean
            Return String.IsNullOrEmpty(value)
        End Function
    End Module

End Namespace
