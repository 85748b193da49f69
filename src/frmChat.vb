''' <summary>
''' Loads a remote web chat page into its embedded browser when the form opens.
''' </summary>
Public Class frmChat

    Private Sub frmChat_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.WebBrowser1.Navigate("http://support.mysuite.example/client/chatan.php?&h=YOUR_CHAT_ID&inf=SyteLio")
    End Sub

End Class
