' Stand-in for the skin engine that FrMain's designer creates (Sunisoft.IrisSkin.SkinEngine): a
' skin renderer is not rebuilt here. It keeps the properties the designer sets and draws nothing,
' so the forms keep their plain look.
Namespace Global.Sunisoft.IrisSkin

    Public Class SkinEngine
        Inherits System.ComponentModel.Component

        Public Sub New(Contenedor As System.ComponentModel.Component)
        End Sub

        Public Property ResSysMenuClose As String
        Public Property ResSysMenuMax As String
        Public Property ResSysMenuMin As String
        Public Property SerialNumber As String
        Public Property SkinFile As String
        Public Property SkinStreamMain As System.IO.Stream
    End Class

End Namespace
