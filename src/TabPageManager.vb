''' <summary>
''' A TabControl cannot hide a page, so the manager keeps the control's pages in their designer
''' order and removes a page, or puts it back in its place among the visible ones.
''' </summary>
Public Class TabPageManager
    Private ReadOnly _tabControl As TabControl
    Private ReadOnly _pages() As System.Windows.Forms.TabPage

    Public Sub New(ByVal tabControl As TabControl)
        _tabControl = tabControl
        ReDim _pages(tabControl.TabPages.Count - 1)
        For i As Integer = 0 To UBound(_pages)
            _pages(i) = tabControl.TabPages(i)
        Next
    End Sub

    ''' <summary>
    ''' index is the page's designer position; an index the manager does not hold changes nothing.
    ''' </summary>
    Public Sub ChangeTabPageVisible(ByVal index As Integer, ByVal visible As Boolean)
        If index < 0 Or index > UBound(_pages) Then Exit Sub
        Dim page As System.Windows.Forms.TabPage = _pages(index)
        If _tabControl.TabPages.Contains(page) = visible Then Exit Sub
        If visible Then
            ' The page goes back after the visible pages that come before it in designer order.
            Dim position As Integer = 0
            For i As Integer = 0 To index - 1
                If _tabControl.TabPages.Contains(_pages(i)) Then position += 1
            Next
            _tabControl.TabPages.Insert(position, page)
        Else
            _tabControl.TabPages.Remove(page)
        End If
    End Sub
End Class
