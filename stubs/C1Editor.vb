' Stand-in for the C1 editor controls, which no registry here serves: the editor is
' Windows Forms' RichTextBox, whose layout is held back between BeginInit and EndInit.
Namespace Global.C1.Win.C1Editor
    Public Class C1Editor
        Inherits RichTextBox
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class
End Namespace
