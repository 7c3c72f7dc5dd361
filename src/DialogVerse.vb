''' <summary>
''' Builds a song in another form's rich text box, SongDesigner.rtbSongDesigner, one chord line and
''' one lyric line at a time. Typing in the lyrics box pads the chord box with spaces, so a chord
''' can be placed over the matching lyric character. The Enter button appends the pair and resets
''' both boxes. The section labels insert a heading at that box's caret, and each label turns black
''' under the mouse and white again when it leaves.
''' </summary>
Public Class DialogVerse

    Private Sub DialogVerse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        ' Chords go before lyrics so each chord line sits directly above its lyric line, and each
        ' line ends in a CRLF. Two empty boxes still append two blank lines. The text always goes
        ' at the end of the box, wherever its caret is.
        SongDesigner.rtbSongDesigner.AppendText(txtChords.Text + vbCrLf + txtLyrics.Text + vbCrLf)
        txtLyrics.Text = ""
        ' Clearing the chord box also drops its padding spaces, so the padding for the next lyric
        ' line starts again from column zero.
        txtChords.Text = ""
        ' Focus returns to the lyrics box so the next typed line pads the chord box again.
        txtLyrics.Focus()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub lblVerse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVerse.Click
        ' Setting SelectedText replaces any selected text in the designer box, or inserts at its
        ' caret when nothing is selected. The CRLFs on both sides keep the heading on its own
        ' line, and the Verse 1 to Verse 4 labels below work the same way.
        SongDesigner.rtbSongDesigner.SelectedText = vbCrLf + "Verse" + vbCrLf
        txtLyrics.Focus()
    End Sub

    Private Sub lblVerse_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVerse.MouseEnter
        ' This black-on-enter, white-on-leave pair makes the hover highlight, and every label
        ' below repeats it.
        lblVerse.ForeColor = Color.Black
    End Sub

    Private Sub lblVerse_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVerse.MouseLeave
        lblVerse.ForeColor = Color.White
    End Sub

    Private Sub lblV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblV1.Click
        SongDesigner.rtbSongDesigner.SelectedText = vbCrLf + "Verse 1" + vbCrLf
        txtLyrics.Focus()
    End Sub

    Private Sub lblV1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblV1.MouseEnter
        lblV1.ForeColor = Color.Black
    End Sub

    Private Sub lblV1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblV1.MouseLeave
        lblV1.ForeColor = Color.White
    End Sub

    Private Sub lblV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblV2.Click
        SongDesigner.rtbSongDesigner.SelectedText = vbCrLf + "Verse 2" + vbCrLf
        txtLyrics.Focus()
    End Sub

    Private Sub lblV2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblV2.MouseEnter
        lblV2.ForeColor = Color.Black
    End Sub

    Private Sub lblV2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblV2.MouseLeave
        lblV2.ForeColor = Color.White
    End Sub

    Private Sub lblV3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblV3.Click
        SongDesigner.rtbSongDesigner.SelectedText = vbCrLf + "Verse 3" + vbCrLf
        txtLyrics.Focus()
    End Sub

    Private Sub lblV3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblV3.MouseEnter
        lblV3.ForeColor = Color.Black
    End Sub

    Private Sub lblV3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblV3.MouseLeave
        lblV3.ForeColor = Color.White
    End Sub

    Private Sub lblV4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblV4.Click
        SongDesigner.rtbSongDesigner.SelectedText = vbCrLf + "Verse 4" + vbCrLf
        txtLyrics.Focus()
    End Sub

    Private Sub lblV4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblV4.MouseEnter
        lblV4.ForeColor = Color.Black
    End Sub

    Private Sub lblV4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblV4.MouseLeave
        lblV4.ForeColor = Color.White
    End Sub

    Private Sub txtLyrics_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLyrics.KeyPress
        ' Every character typed in the lyrics box adds one space to the chord line, so a chord
        ' typed at the end sits over the next lyric character. Keys that type no character, such
        ' as Shift, Backspace, Delete and the arrows, add no space.
        If Not Char.IsControl(e.KeyChar) Then txtChords.AppendText(" ")
    End Sub

    Private Sub txtChords_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChords.GotFocus
        ' Puts the caret at column zero whenever the chord box gets focus. Typed chords are
        ' inserted there and push the padding spaces right, so the caret must be moved along the
        ' padding to place a chord over a later lyric character.
        txtChords.SelectionStart = 0
    End Sub

    Private Sub txtChords_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtChords.KeyDown
    End Sub

    Private Sub txtChords_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChords.TextChanged

    End Sub

End Class
