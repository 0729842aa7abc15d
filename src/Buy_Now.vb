''' <summary>
''' Opens the store web page when the buy button is clicked.
''' </summary>
Public Class Buy_Now

    Private Sub btnBuyNow_Click(sender As System.Object, e As System.EventArgs) Handles btnBuyNow.Click
        Process.Start("http://www.game-store.example")
    End Sub
End Class
