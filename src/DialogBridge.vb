''' <summary>
''' Dialog for building a song one chord line and lyric line at a time, and for inserting section
''' headings into SongDesigner's rtbSongDesigner text box. Typing in the lyrics box pads the chords
''' box with spaces, so chords can be typed above the matching syllables. The Enter button appends
''' both lines, then clears and refocuses the boxes. The heading labels insert at the designer's
''' caret instead and highlight on hover.
''' </summary>
Public Class DialogBridge


    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        ' Chords come first so each chord line sits above its lyric line. If both boxes are empty,
        ' two blank lines are still appended.
        SongDesigner.rtbSongDesigner.AppendText(txtChords.Text & vbNewLine & txtLyrics.Text & vbNewLine)

        ' Clearing both boxes resets the space padding, so the next pair starts aligned at column
        ' zero.
        txtLyrics.Text = ""
        txtChords.Text = ""
        txtLyrics.Focus()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub lblBridge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBridge.Click
        ' Setting SelectedText replaces the designer's selection, or inserts at its caret, rather
        ' than appending at the end. The surrounding newlines put the heading on its own line.
        SongDesigner.rtbSongDesigner.SelectedText = vbNewLine & "Bridge" & vbNewLine
        txtLyrics.Focus()
    End Sub

    Private Sub lblBridge_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBridge.MouseEnter
        ' Black on hover and white on leave; the other two labels use the same pair.
        lblBridge.ForeColor = Color.Black
    End Sub

    Private Sub lblBridge_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBridge.MouseLeave
        lblBridge.ForeColor = Color.White
    End Sub

    Private Sub lblBridge1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBridge1.Click
        SongDesigner.rtbSongDesigner.SelectedText = vbNewLine & "Bridge 1" & vbNewLine
        txtLyrics.Focus()
    End Sub

    Private Sub lblBridge1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBridge1.MouseEnter
        lblBridge1.ForeColor = Color.Black
    End Sub

    Private Sub lblBridge1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBridge1.MouseLeave
        lblBridge1.ForeColor = Color.White
    End Sub

    Private Sub lblBridge2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBridge2.Click
        SongDesigner.rtbSongDesigner.SelectedText = vbNewLine & "Bridge 2" & vbNewLine
        txtLyrics.Focus()
    End Sub

    Private Sub lblBridge2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBridge2.MouseEnter
        lblBridge2.ForeColor = Color.Black
    End Sub

    Private Sub lblBridge2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBridge2.MouseLeave
        lblBridge2.ForeColor = Color.White
    End Sub

    Private Sub txtLyrics_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLyrics.KeyPress
        ' Every typed character adds one space, so in the monospaced boxes the chord line grows in
        ' step with the lyric line. Shift, Backspace, Delete and the arrow keys type none.
        If Not Char.IsControl(e.KeyChar) Then txtChords.AppendText(" ")
    End Sub

    Private Sub txtChords_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChords.GotFocus
        ' Moves the caret to the start of the padded line, so chords are typed from column zero
        ' and not after the padding.
        txtChords.SelectionStart = 0
    End Sub

    Private Sub txtChords_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtChords.KeyDown

    End Sub

    Private Sub txtChords_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChords.TextChanged

    End Sub
End Class
