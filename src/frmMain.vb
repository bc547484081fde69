''' <summary>
''' The startup window: each button opens one of the four dialogs through its default instance.
''' </summary>
Public Class frmMain

    Private Sub btnDesktopBackground_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesktopBackground.Click
        frmDesktopBackground.Show()
    End Sub

    Private Sub btnDesktopShortcuts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesktopShortcuts.Click
        frmDesktopShortcuts.Show()
    End Sub

    Private Sub btnFavoritesShortcuts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFavoritesShortcuts.Click
        frmFavoritesShortcuts.Show()
    End Sub

    Private Sub btnStartMenuShortcuts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartMenuShortcuts.Click
        frmStartMenuShortcuts.Show()
    End Sub
End Class
