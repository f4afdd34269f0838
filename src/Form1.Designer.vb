<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.C1Editor1 = New C1.Win.C1Editor.C1Editor()
        Me.C1EditorToolStripStyle1 = New C1.Win.C1Editor.ToolStrips.C1EditorToolStripStyle()
        CType(Me.C1Editor1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1Editor1
        '
        Me.C1Editor1.Location = New System.Drawing.Point(0, 28)
        Me.C1Editor1.Name = "C1Editor1"
        Me.C1Editor1.Size = New System.Drawing.Size(359, 207)
        Me.C1Editor1.TabIndex = 0
        '
        'C1EditorToolStripStyle1
        '
        Me.C1EditorToolStripStyle1.Editor = Me.C1Editor1
        Me.C1EditorToolStripStyle1.Location = New System.Drawing.Point(0, 0)
        Me.C1EditorToolStripStyle1.Name = "C1EditorToolStripStyle1"
        Me.C1EditorToolStripStyle1.Size = New System.Drawing.Size(900, 25)
        Me.C1EditorToolStripStyle1.TabIndex = 4
        Me.C1EditorToolStripStyle1.Text = "C1EditorToolStripStyle1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 347)
        Me.Controls.Add(Me.C1EditorToolStripStyle1)
        Me.Controls.Add(Me.C1Editor1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.C1Editor1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents C1Editor1 As C1.Win.C1Editor.C1Editor
    Friend WithEvents C1EditorToolStripStyle1 As C1.Win.C1Editor.ToolStrips.C1EditorToolStripStyle
End Class
