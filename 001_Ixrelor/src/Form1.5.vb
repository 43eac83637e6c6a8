Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's ToolStripPanel keeps a single row and does not grow for ToolStrip1, which the
        ' designer puts on a second row: it goes beside ToolStrip2 so that it is seen.
        ToolStrip1.Location = New Point(ToolStrip2.Left + ToolStrip2.PreferredSize.Width, 0)
    End Sub
End Class
