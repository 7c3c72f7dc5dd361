' The program's start, and each designer as the main window's menu opens it, driven through its
' own controls' events.
Public Class ElvaNexTests
    Implements IDisposable

    ' The program's start, with OnCreateMainForm called as the application framework calls it.
    Private Class Start
        Inherits Global.ElvaNex.My.MyApplication

        ''' <summary>
        ''' Exposes the protected OnCreateMainForm so that a test can check which form it assigns to
        ''' MainForm.
        ''' </summary>
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' Default instance from My.Forms; once Dispose closes it, the next test class instance gets a
    ''' fresh SongDesigner with an empty song.
    ''' </summary>
    Private ReadOnly main As SongDesigner = Global.ElvaNex.My.MyProject.Forms.SongDesigner

    Public Sub New()
        ' xUnit builds a new instance for every test, so each test starts with the main window
        ' shown.
        main.Show()
    End Sub

    Private Function Open(ByVal designer As String) As Form
        ' The menu item and the dialog are found by name, so "Verse" clicks VerseToolStripMenuItem
        ' and returns the open form named DialogVerse.
        CType(main.MenuStrip1.Items(designer & "ToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        Return Application.OpenForms("Dialog" & designer)
    End Function

    Private Shared Function Find(Of T As Control)(ByVal dialog As Form, ByVal name As String) As T
        ' Searches all nested controls and takes the first match, so a name with no match throws
        ' here rather than returning Nothing.
        Return CType(dialog.Controls.Find(name, True)(0), T)
    End Function

    ' Calls a control's protected On<Event> method, so that the dialog's Handles wiring runs.
    Private Shared Sub Raise(ByVal control As Control, ByVal onEvent As String, ByVal e As EventArgs)
        ' The NonPublic flag is needed because On methods are protected and are not reachable
        ' through a public call.
        control.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {e})
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWhoseMenuOpensEachDesignerThatWritesIntoIt()
        Dim forms = Global.ElvaNex.My.MyProject.Forms
        ' The application start must choose the same default instance that the tests drive.
        Assert.Same(main, New Start().CreateMainForm())

        main.VerseToolStripMenuItem.PerformClick()
        Assert.True(forms.DialogVerse.Visible)
        main.ChorusToolStripMenuItem.PerformClick()
        Assert.True(forms.DialogChorus.Visible)
        main.BridgeToolStripMenuItem.PerformClick()
        Assert.True(forms.DialogBridge.Visible)

        ' The default instance's fields are set directly here, while the theories below reach the
        ' same boxes through Find.
        forms.DialogBridge.txtChords.Text = "G"
        forms.DialogBridge.txtLyrics.Text = "Amazing grace"
        forms.DialogBridge.btnEnter.PerformClick()
        Assert.Equal("G" & vbCrLf & "Amazing grace" & vbCrLf, main.rtbSongDesigner.Text)
    End Sub

    <Theory>
    <InlineData("Verse")>
    <InlineData("Chorus")>
    <InlineData("Bridge")>
    Public Sub EnterAppendsChordsOverLyricsAtTheEndWhateverTheCaret(ByVal designer As String)
        Dim dialog = Open(designer)
        Dim chords = Find(Of TextBox)(dialog, "txtChords")
        Dim lyrics = Find(Of TextBox)(dialog, "txtLyrics")
        Dim enter = Find(Of Button)(dialog, "btnEnter")

        chords.Text = "G"
        lyrics.Text = "Amazing grace"
        ' Focus starts on the chords so that the later check proves Enter moves it to the lyrics.
        chords.Focus()
        enter.PerformClick()
        Assert.Equal("", chords.Text)
        Assert.Equal("", lyrics.Text)
        Assert.True(lyrics.Focused)

        ' With the caret at the song's start, the next entry still lands after "Amazing grace", so
        ' Enter appends rather than inserting at the caret.
        main.rtbSongDesigner.SelectionStart = 0
        chords.Text = "C"
        lyrics.Text = "how sweet"
        enter.PerformClick()
        ' The first click cleared both boxes, so this one appends two bare line breaks.
        enter.PerformClick()
        Assert.Equal("G" & vbCrLf & "Amazing grace" & vbCrLf & "C" & vbCrLf & "how sweet" & vbCrLf & vbCrLf & vbCrLf, main.rtbSongDesigner.Text)
    End Sub

    <Theory>
    <InlineData("Verse", "lblVerse lblV1 lblV2 lblV3 lblV4")>
    <InlineData("Chorus", "lblChorus lblChorus1 lblChorus2")>
    <InlineData("Bridge", "lblBridge lblBridge1 lblBridge2")>
    Public Sub HeadingsGoAtTheCaretOrReplaceTheSelectionAndTurnBlackOnHover(ByVal designer As String, ByVal headings As String)
        Dim dialog = Open(designer)
        Dim song = main.rtbSongDesigner
        For Each heading In headings.Split(" "c).Select(Function(name) Find(Of Label)(dialog, name))
            song.Text = "ab"
            ' Caret between "a" and "b" with nothing selected, so the heading is inserted there on
            ' its own line.
            song.Select(1, 0)
            Raise(heading, "OnClick", EventArgs.Empty)
            Assert.Equal("a" & vbCrLf & heading.Text & vbCrLf & "b", song.Text)

            song.Text = "abc"
            ' Selecting "b" makes the heading replace it, giving "a", the heading and "c" on three
            ' lines.
            song.Select(1, 1)
            Raise(heading, "OnClick", EventArgs.Empty)
            Assert.Equal("a" & vbCrLf & heading.Text & vbCrLf & "c", song.Text)

            Raise(heading, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal(Color.Black, heading.ForeColor)
            Raise(heading, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal(Color.White, heading.ForeColor)
        Next
    End Sub

    <Theory>
    <InlineData("Verse")>
    <InlineData("Chorus")>
    <InlineData("Bridge")>
    Public Sub LyricKeysPadTheChordsWhoseCaretGoesToTheStartOnFocus(ByVal designer As String)
        Dim dialog = Open(designer)
        Dim chords = Find(Of TextBox)(dialog, "txtChords")
        Dim lyrics = Find(Of TextBox)(dialog, "txtLyrics")

        chords.Text = "G"
        ' Shift+A, then Backspace and Left, with the events that the keyboard raises for them.
        Raise(lyrics, "OnKeyDown", New KeyEventArgs(Keys.ShiftKey Or Keys.Shift))
        Raise(lyrics, "OnKeyDown", New KeyEventArgs(Keys.A Or Keys.Shift))
        Raise(lyrics, "OnKeyPress", New KeyPressEventArgs("A"c))
        Raise(lyrics, "OnKeyDown", New KeyEventArgs(Keys.Back))
        Raise(lyrics, "OnKeyPress", New KeyPressEventArgs(ChrW(8)))
        Raise(lyrics, "OnKeyDown", New KeyEventArgs(Keys.Left))
        ' Six key events over three keys add a single trailing space to the chords.
        Assert.Equal("G ", chords.Text)

        ' The caret is set to the end of "G " so that the focus handler's move to 0 is visible.
        chords.SelectionStart = 2
        Raise(chords, "OnGotFocus", EventArgs.Empty)
        Assert.Equal(0, chords.SelectionStart)
    End Sub

    <Theory>
    <InlineData("Verse")>
    <InlineData("Chorus")>
    <InlineData("Bridge")>
    Public Sub CloseClosesTheDesignerAndTheMenuOpensItAgain(ByVal designer As String)
        Dim dialog = Open(designer)
        Find(Of Button)(dialog, "btnClose").PerformClick()
        ' Closing a dialog that was shown modelessly disposes it.
        Assert.True(dialog.IsDisposed)

        Dim again = Open(designer)
        ' The default instance was disposed, so showing it again yields a new form.
        Assert.NotSame(dialog, again)
        Assert.True(again.Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the collection first, because closing a form removes it from OpenForms
        ' during the loop.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub
End Class
