' Takes over a tab control so that it draws each tab itself, with a fixed 150x30 size and a red
' "x" near the right edge. A mouse press inside that "x" area removes the tab page and disposes
' it. Drawing and hit-testing each build the same close rectangle, so the two must be kept in
' step.
Imports Guna.UI2.WinForms

Public Class ClosableTabManager
    Private ReadOnly tabControl As Guna2TabControl

    Public Sub New(tabControl As Guna2TabControl)
        Me.tabControl = tabControl
        AddHandler Me.tabControl.DrawItem, AddressOf OnDrawItem
        AddHandler Me.tabControl.MouseDown, AddressOf OnMouseDown
        ' Owner-draw mode is needed for DrawItem to fire. Without it, the text and "x" drawn by
        ' OnDrawItem never appear.
        tabControl.DrawMode = TabDrawMode.OwnerDrawFixed
        tabControl.ItemSize = New Size(150, 30)
        tabControl.SizeMode = TabSizeMode.Fixed
    End Sub

    ' Method to add a new TabPage with a UserControl and set it as active
    Public Sub AddTab(title As String, content As UserControl)
        Dim newTab As New TabPage(title)
        ' The content fills the whole page and takes the newly added page's place as the visible
        ' tab.
        content.Dock = DockStyle.Fill
        newTab.Controls.Add(content)
        tabControl.TabPages.Add(newTab)
        tabControl.SelectedTab = newTab ' Set the new tab as active
    End Sub

    ' Method for drawing the TabPage
    Private Sub OnDrawItem(sender As Object, e As DrawItemEventArgs)
        Dim tabRect As Rectangle = Me.tabControl.GetTabRect(e.Index)
        Dim tabText As String = Me.tabControl.TabPages(e.Index).Text
        Using backBrush As SolidBrush = New SolidBrush(Color.FromArgb(240, 240, 240))
            e.Graphics.FillRectangle(backBrush, tabRect)
        End Using
        Using textBrush As SolidBrush = New SolidBrush(Color.Black)
            e.Graphics.DrawString(tabText, tabControl.Font, textBrush, tabRect.X + 6, tabRect.Y + 7)
        End Using

        ' Draw the x button
        Dim closeButtonRect As New Rectangle(tabRect.Right - 20, tabRect.Top + 7, 15, 15)
        Using closeFont As New Font("Segoe UI", 10, FontStyle.Bold)
            e.Graphics.DrawString("x", closeFont, Brushes.Red, closeButtonRect)
        End Using
    End Sub

    ' Method to handle the close icon click
    Private Sub OnMouseDown(sender As Object, e As MouseEventArgs)
        For i As Integer = 0 To Me.tabControl.TabPages.Count - 1
            Dim tabRect As Rectangle = Me.tabControl.GetTabRect(i)
            ' This must match the rectangle in OnDrawItem, or clicks will miss the drawn "x".
            Dim closeButtonRect As New Rectangle(tabRect.Right - 20, tabRect.Top + 7, 15, 15)

            If closeButtonRect.Contains(e.Location) Then
                Dim page As TabPage = Me.tabControl.TabPages(i)

                For Each child In page.Controls
                    child.Dispose()
                Next
                ' The loop exits after the first hit because the indexes shift once a page is
                ' removed.
                Me.tabControl.TabPages.RemoveAt(i)
                page.Dispose()
                Exit For
            End If
        Next
    End Sub

End Class
