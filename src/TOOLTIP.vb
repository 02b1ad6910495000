' Shows a window rendering an HTML tooltip from a resource template; its close button dims while
' hovered.
Imports System.Windows

Class TOOLTIP
    Private Sub TOOLTIP_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Height = TooltipHeight
        ' Each key-pattern match in the template becomes Cl, the startup arguments joined with
        ' spaces.
        Dim Data As String = Replace(My.Resources.TooltipTemplate, My.Resources.KeyPattern, Cl)
        Browser.NavigateToString(Data)
    End Sub

    Private Sub Button_Click(ByVal sender As Object, ByVal e As RoutedEventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub CloseButton_MouseLeave(ByVal sender As Object, ByVal e As Input.MouseEventArgs) Handles CloseButton.MouseLeave
        sender.Opacity = 1
    End Sub

    Private Sub CloseButton_MouseMove(ByVal sender As Object, ByVal e As Input.MouseEventArgs) Handles CloseButton.MouseMove
        ' Restored to full opacity on MouseLeave.
        sender.Opacity = 0.6
    End Sub
End Class
