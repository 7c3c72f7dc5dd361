''' <summary>
''' Builds a chorus in the SongDesigner form's rich text box, one chord line and one lyric line at a
''' time. Typing lyrics pads the chord box with spaces, so chords can sit above their syllables.
''' Enter appends both lines at the end of the designer text, then clears the boxes for the next
''' pair. The three labels insert a heading at the designer's caret instead, and swap their text
''' colour between black and white on hover.
''' </summary>
Public Class DialogChorus

    Private Sub DialogChorus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click

        ' Chords go first so they show above the lyric. Each line ends in vbCrLf so the next pair
        ' starts on a fresh line. If both boxes are empty, this still appends two blank lines.
        SongDesigner.rtbSongDesigner.AppendText(txtChords.Text & vbCrLf & txtLyrics.Text & vbCrLf)

        ' Clearing both boxes starts the space padding from zero for the next lyric line.
        txtLyrics.Text = ""
        txtChords.Text = ""
        txtLyrics.Focus()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    Private Sub lblChorus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblChorus.Click
        ' SelectedText replaces any selection at the designer's caret rather than appending. The
        ' surrounding line breaks keep the heading on its own line.
        SongDesigner.rtbSongDesigner.SelectedText = vbCrLf & "Chorus" & vbCrLf
        txtLyrics.Focus()
    End Sub

    Private Sub lblChorus_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblChorus.MouseEnter
        lblChorus.ForeColor = Color.Black
    End Sub

    Private Sub lblChorus_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblChorus.MouseLeave
        lblChorus.ForeColor = Color.White
    End Sub

    Private Sub lblChorus1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblChorus1.Click
        SongDesigner.rtbSongDesigner.SelectedText = vbCrLf & "Chorus 1" & vbCrLf
        txtLyrics.Focus()
    End Sub

    Private Sub lblChorus1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblChorus1.MouseEnter
        lblChorus1.ForeColor = Color.Black
    End Sub

    Private Sub lblChorus1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblChorus1.MouseLeave
        lblChorus1.ForeColor = Color.White
    End Sub

    Private Sub lblChorus2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblChorus2.Click
        SongDesigner.rtbSongDesigner.SelectedText = vbCrLf & "Chorus 2" & vbCrLf
        txtLyrics.Focus()
    End Sub

    Private Sub lblChorus2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblChorus2.MouseEnter
        lblChorus2.ForeColor = Color.Black
    End Sub

    Private Sub lblChorus2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblChorus2.MouseLeave
        lblChorus2.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Every character typed in the lyrics box adds one space to the chord line; Shift, Backspace,
    ''' Delete and the arrow keys type none. The chord line only grows and is never trimmed, so
    ''' chords can be typed above the lyric in the same monospaced font.
    ''' </summary>
    Private Sub txtLyrics_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLyrics.KeyPress
        If Not Char.IsControl(e.KeyChar) Then txtChords.AppendText(" ")

    End Sub

    Private Sub txtChords_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChords.GotFocus
        ' The caret goes to the start so chords are typed over the padding. Typing inserts rather
        ' than overwrites, so each chord shifts the remaining spaces right.
        txtChords.SelectionStart = 0
    End Sub

    Private Sub txtChords_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChords.TextChanged

    End Sub
End Class
