' Stand-in for the DevExpress LookAndFeel controls used by SyteLio (see README).
Namespace DevExpress.LookAndFeel

    ''' <summary>The chosen skin name (stored only; the controls keep their WinForms look).</summary>
    Partial Public Class UserLookAndFeel
        Private _skinName As String = ""
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public ReadOnly Property ActiveSkinName As String
            Get
                Return _skinName
            End Get
        End Property
        Public Sub SetSkinStyle(skinName As String)
            _skinName = If(skinName, "")
        End Sub
    End Class

End Namespace
