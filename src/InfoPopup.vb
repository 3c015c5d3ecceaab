''' <summary>
''' Popup window whose only behavior is closing itself when its close button is clicked.
''' </summary>
Public Class InfoPopup

    Private Sub btnInfoClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfoClose.Click
        Me.Close()
    End Sub
End Class
