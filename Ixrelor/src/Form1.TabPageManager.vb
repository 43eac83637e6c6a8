Partial Public Class Form1
    ''' <summary>
    ''' Takes pages of a TabControl off its strip and puts them back at their places in the order
    ''' the TabControl had when the manager was made (a page leaves the strip only when it is
    ''' removed from TabPages, and comes back only when inserted at an index).
    ''' </summary>
    Public Class TabPageManager
        Private ReadOnly Tab As TabControl
        Private ReadOnly Pages As New List(Of TabPage)

        Public Sub New(ByVal tabControl As TabControl)
            Tab = tabControl
            For Each page As TabPage In tabControl.TabPages
                Pages.Add(page)
            Next page
        End Sub

        Public Sub HidePage(ByVal page As TabPage)
            Tab.TabPages.Remove(page)
        End Sub

        Public Sub ShowPage(ByVal page As TabPage)
            If Tab.TabPages.Contains(page) Then Exit Sub
            Dim index As Integer = 0
            For Each p As TabPage In Pages
                If p Is page Then Exit For
                If Tab.TabPages.Contains(p) Then index = index + 1
            Next p
            Tab.TabPages.Insert(index, page)
        End Sub
    End Class
End Class
