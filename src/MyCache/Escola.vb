' Holds a school's contact details and five logos. Each logo is kept both as raw bytes and as a
' ready-to-draw Image. Setting a Logotipo property stores the bytes and rebuilds the matching
' Imagem property from them through Images.ToWhiteImageIfEmpty. The two forms stay in step only
' when the bytes are set.
Imports System.Drawing
Imports MilaLia.Core.Extensions

Namespace MyCache
    Public Class Escola
        Public Property Nome As String
        Public Property Morada As String
        Public Property Telefone As String
        Public Property Fax As String
        Public Property Email As String
        ''' <summary>
        ''' Written by the LogotipoCentro setter. Assigning this directly leaves LogotipoCentro
        ''' unchanged, so the two can then describe different pictures.
        ''' </summary>
        Public Property ImagemCentro As Image
        ''' <summary>
        ''' An explicit backing field is needed because the setter does more than store the value.
        ''' </summary>
        Private _LogotipoCentro As Byte()
        Public Property LogotipoCentro As Byte()
            Get
                Return _LogotipoCentro
            End Get
            Set(value As Byte())
                _LogotipoCentro = value
                ' The image is rebuilt on every assignment, including Nothing. What comes back for
                ' empty input is decided by Images.ToWhiteImageIfEmpty.
                ImagemCentro = Images.ToWhiteImageIfEmpty(value)
            End Set
        End Property
        Public Property ImagemDireita As Image
        Private _LogotipoDireita As Byte()
        Public Property LogotipoDireita As Byte()
            Get
                Return _LogotipoDireita
            End Get
            Set(value As Byte())
                _LogotipoDireita = value
                ' Same byte-to-image rebuild as LogotipoCentro, for the right-hand logo.
                ImagemDireita = Images.ToWhiteImageIfEmpty(value)
            End Set
        End Property
        Public Property ImagemEsquerda As Image
        Private _LogotipoEsquerda As Byte()
        Public Property LogotipoEsquerda As Byte()
            Get
                Return _LogotipoEsquerda
            End Get
            Set(value As Byte())
                _LogotipoEsquerda = value
                ImagemEsquerda = Images.ToWhiteImageIfEmpty(value)
            End Set
        End Property
        Public Property ImagemSecretariaRegional As Image
        Private _LogotipoSecretariaRegional As Byte()
        Public Property LogotipoSecretariaRegional As Byte()
            Get
                Return _LogotipoSecretariaRegional
            End Get
            Set(value As Byte())
                _LogotipoSecretariaRegional = value
                ' Each of the five logos follows this pattern: the stored bytes first, then the
                ' derived image.
                ImagemSecretariaRegional = Images.ToWhiteImageIfEmpty(value)
            End Set
        End Property
        Public Property ImagemFundoSocialEuropeu As Image
        Private _LogotipoFundoSocialEuropeu As Byte()
        Public Property LogotipoFundoSocialEuropeu As Byte()
            Get
                Return _LogotipoFundoSocialEuropeu
            End Get
            Set(value As Byte())
                _LogotipoFundoSocialEuropeu = value
                ImagemFundoSocialEuropeu = Images.ToWhiteImageIfEmpty(value)
            End Set
        End Property
    End Class
End Namespace
