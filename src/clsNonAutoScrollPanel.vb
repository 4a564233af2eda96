''' <summary>
''' Keeps the panel's scroll position when a child control gets focus, unless bAllowScrollToControl
''' is True; that flag then allows one scroll and is cleared.
''' </summary>
Public Class clsNonAutoScrollPanel
    Inherits Panel
    Protected Overrides Function ScrollToControl(ByVal activeControl As Control) As Drawing.Point
        If bAllowScrollToControl = True Then
            bAllowScrollToControl = False
            Return MyBase.ScrollToControl(activeControl)
        Else
            Return Me.AutoScrollPosition
        End If
    End Function

End Class
