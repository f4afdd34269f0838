' Stand-in for the C1 editor controls, which no registry here serves: a tool strip whose
' Bold, Italic and Underline buttons toggle that style on the Editor's selected text.
Namespace Global.C1.Win.C1Editor.ToolStrips
    Public Class C1EditorToolStripStyle
        Inherits ToolStrip

        Public Property Editor As C1Editor

        Public Sub New()
            MyBase.New()
            For Each style In {FontStyle.Bold, FontStyle.Italic, FontStyle.Underline}
                Items.Add(New ToolStripButton(style.ToString(), Nothing, Sub() Toggle(style), style.ToString()))
            Next
        End Sub

        Private Sub Toggle(style As FontStyle)
            If Editor Is Nothing Then Return
            ' Selecting anew makes Mono read the font of the selection's own first character,
            ' not the one before it, where a mouse selection starts on a change of style.
            Editor.Select(Editor.SelectionStart, Editor.SelectionLength)
            ' A selection of mixed fonts has no SelectionFont: it takes the editor's font.
            Dim font = If(Editor.SelectionFont, Editor.Font)
            Editor.SelectionFont = New Font(font, font.Style Xor style)
        End Sub
    End Class
End Namespace
