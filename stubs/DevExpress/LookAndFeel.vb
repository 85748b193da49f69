' Stand-in for the DevExpress LookAndFeel controls used by SyteLio (see README).
Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        Skin = 4
    End Enum

    Partial Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property ActiveSkinName As String
            Get
                Return SkinName
            End Get
            Set(value As String)
                SkinName = value
            End Set
        End Property
        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
        End Sub
        Public Sub SetSkinStyle(skinName As String, palette As String)
            Me.SkinName = skinName
        End Sub
    End Class

End Namespace
