''' <summary>
''' Shows Form1 and finds its single style tool strip and single editor among the form's direct
''' controls. One test doubles the form font and checks the editor's layout, and the other toggles
''' bold through the Bold button.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub FontAutoscalingKeepsTheEditorBelowTheToolStrip()
        Using form As New HighDPIProblem.Form1()
            form.Show()
            Dim toolStrip = form.Controls.OfType(Of C1EditorToolStripStyle)().Single()
            Dim editor = form.Controls.OfType(Of C1Editor)().Single()
            Assert.True(editor.Top >= toolStrip.Bottom)
            Dim width = editor.Width

            form.Font = New Font(form.Font.FontFamily, form.Font.Size * 2)

            ' The range of 1.8 to 2.2 allows for rounding: for example, a 300-pixel-wide editor
            ' must end up between 540 and 660 pixels wide.
            Assert.InRange(editor.Width, width * 1.8, width * 2.2)
            Assert.True(editor.Top >= toolStrip.Bottom, $"editor top {editor.Top}, tool strip bottom {toolStrip.Bottom}")
        End Using
    End Sub

    <Fact>
    Public Sub BoldButtonTogglesOnlyTheSelectedWord()
        Using form As New HighDPIProblem.Form1()
            form.Show()
            Dim editor = form.Controls.OfType(Of C1Editor)().Single()
            Dim bold = form.Controls.OfType(Of C1EditorToolStripStyle)().Single().Items("Bold")
            editor.Text = "one two three"
            ' This selects "two", which starts at index 4 and is 3 characters long.
            editor.Select(4, 3)

            bold.PerformClick()

            Assert.True(editor.SelectionFont.Bold)
            editor.Select(0, 4)
            Assert.False(editor.SelectionFont.Bold)
            editor.Select(7, 6)
            Assert.False(editor.SelectionFont.Bold)

            ' A second click on the same word removes the bold.
            editor.Select(4, 3)
            bold.PerformClick()
            Assert.False(editor.SelectionFont.Bold)
        End Using
    End Sub
End Class
