''' <summary>
''' On load, places the splash picture at the top-left and stretches it across the full screen width
''' and the working-area height, which leaves out taskbar space.
''' </summary>
Public Class frmSplash

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pbxSplash.Top = 0
        pbxSplash.Left = 0
        pbxSplash.Width = Screen.PrimaryScreen.Bounds.Width
        pbxSplash.Height = Screen.PrimaryScreen.WorkingArea.Height

    End Sub
End Class
