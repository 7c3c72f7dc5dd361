''' <summary>
''' Each menu item on the main window shows one of the designer dialogs through its default form
''' instance, so repeated clicks show the same dialog until it is closed.
''' </summary>
Public Class SongDesigner

    Private Sub VerseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerseToolStripMenuItem.Click
        DialogVerse.Show()
    End Sub

    Private Sub ChorusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChorusToolStripMenuItem.Click
        DialogChorus.Show()
    End Sub

    Private Sub BridgeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BridgeToolStripMenuItem.Click
        DialogBridge.Show()
    End Sub

End Class
