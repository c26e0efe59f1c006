' Replacement for the third-party tab control that Form2 is designed with (no registry serves it).
' A plain TabControl with the members that Form2 uses: the display style settings are kept as they are set,
' ShowTabCloser draws a closer on each tab that removes the tab when clicked, and ShowTab adds and selects a page.
Namespace Global.System.Windows.Forms

    Public Enum TabStyle
        Chrome
    End Enum

    Public Class TabDisplayStyleProvider
        Public Property BorderColor As Color
        Public Property BorderColorHot As Color
        Public Property BorderColorSelected As Color
        Public Property CloserColor As Color
        Public Property CloserColorActive As Color
        Public Property FocusTrack As Boolean
        Public Property HotTrack As Boolean
        Public Property ImageAlign As ContentAlignment
        Public Property Opacity As Single
        Public Property Overlap As Integer
        Public Property Padding As Point
        Public Property Radius As Integer
        Public Property ShowTabCloser As Boolean
        Public Property TextColor As Color
        Public Property TextColorDisabled As Color
        Public Property TextColorSelected As Color
    End Class

    Public Class CustomTabControl
        Inherits TabControl

        Private Const LargeurFermeture As Integer = 16

        Public Property DisplayStyle As TabStyle

        Public ReadOnly Property DisplayStyleProvider As New TabDisplayStyleProvider

        Public Sub New()
            DrawMode = TabDrawMode.OwnerDrawFixed
            Padding = New Point(LargeurFermeture, 3)
            ItemSize = New Size(0, 21) ' the tab row keeps its height when every title is empty
        End Sub

        Public Sub ShowTab(ByVal page As TabPage)
            If Not TabPages.Contains(page) Then TabPages.Add(page)
            SelectedTab = page
        End Sub

        Private Function Fermeture(ByVal index As Integer) As Rectangle
            Dim onglet As Rectangle = GetTabRect(index)
            Return New Rectangle(onglet.Right - LargeurFermeture, onglet.Top, LargeurFermeture, onglet.Height)
        End Function

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            Dim onglet As Rectangle = GetTabRect(e.Index)
            TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, Font, onglet, DisplayStyleProvider.TextColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter)
            If DisplayStyleProvider.ShowTabCloser Then
                TextRenderer.DrawText(e.Graphics, "x", Font, Fermeture(e.Index), DisplayStyleProvider.CloserColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter)
            End If
            MyBase.OnDrawItem(e)
        End Sub

        ' A click on a closer removes its tab before the tab control would select it.
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If DisplayStyleProvider.ShowTabCloser Then
                For index As Integer = 0 To TabCount - 1
                    If Fermeture(index).Contains(e.Location) Then
                        TabPages.RemoveAt(index)
                        Return
                    End If
                Next
            End If
            MyBase.OnMouseDown(e)
        End Sub
    End Class

End Namespace
