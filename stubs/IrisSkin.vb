' Stand-in for the IrisSkin skin engine (a renderer, not rebuilt): holds what the designers set.
Namespace Sunisoft.IrisSkin

    Public Class SkinCollectionItem
        Public SkinPassword As String
        Public SkinSteam As IO.MemoryStream
    End Class

End Namespace
