' Stand-in for the maker's library MilaLia.Core, which cannot be had here: the members that
' the project's files call, each doing its work.
Imports System.Drawing
Imports System.Runtime.CompilerServices

Namespace MilaLia.Core.Extensions

    Public Module StringExt
        ''' <summary>The text with {0}, {1}, ... replaced by the arguments, as String.Format does.</summary>
        <Extension>
        Public Function FormatWith(format As String, ParamArray args As Object()) As String
            Return String.Format(format, args)
        End Function

        <Extension>
        Public Function NullOrEmpty(value As String) As Boolean
            Return String.IsNullOrEmpty(value)
        End Function
    End Module

    Public Class Images
        ''' <summary>The image that the bytes hold, or a white one where there are none.</summary>
        Public Shared Function ToWhiteImageIfEmpty(bytes As Byte()) As Image
            If bytes IsNot Nothing AndAlso bytes.Length > 0 Then
                Return Image.FromStream(New IO.MemoryStream(bytes))
            End If
            Dim white As New Bitmap(1, 1)
            white.SetPixel(0, 0, Color.White)
            Return white
        End Function
    End Class

End Namespace
