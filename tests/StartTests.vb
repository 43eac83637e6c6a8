Imports Xunit

''' <summary>
''' Launches each program through its own entry point via Program.Start and checks its main window
''' on that window's thread.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub IxrelorStartsWithItsToolbarsInView()
        Program.Start(GetType(Ixrelor.Form1).Assembly,
            Sub(f)
                Dim form1 = DirectCast(f, Ixrelor.Form1)
                Dim panel = form1.ToolStripContainer1.TopToolStripPanel
                ' Both toolbars must lie fully inside the top panel without overlapping each
                ' other.
                Assert.True(panel.ClientRectangle.Contains(form1.ToolStrip1.Bounds))
                Assert.True(panel.ClientRectangle.Contains(form1.ToolStrip2.Bounds))
                Assert.False(form1.ToolStrip1.Bounds.IntersectsWith(form1.ToolStrip2.Bounds))
            End Sub)
    End Sub

    <Fact>
    Public Sub QuaroLiaStarts()
        Program.Start(GetType(QuaroLia.Form1).Assembly,
            Sub(f) Assert.IsType(Of QuaroLia.Form1)(f))
    End Sub
End Class
