Public Class BackDialog

    ''' <summary>
    ''' The "background" values that the main window's Load knows, in the order the settings
    ''' windows list them.
    ''' </summary>
    Friend Shared ReadOnly Themes() As String = {"sunriseisland", "graycolor", "skyblue", "citybynight", "snowmountains"}

    ''' <summary>
    ''' Shows the image or colour that the main window's Load sets for the theme.
    ''' </summary>
    Friend Sub Preview(ByVal theme As String)
        Me.BackgroundImage = Nothing
        Me.BackColor = SystemColors.Control
        If theme = "sunriseisland" Then Me.BackgroundImage = My.Resources.wallpaper_949015
        If theme = "skyblue" Then Me.BackColor = Color.DeepSkyBlue
        If theme = "citybynight" Then Me.BackgroundImage = My.Resources.wallpaper_851024
        If theme = "snowmountains" Then Me.BackgroundImage = My.Resources.wallpaper_948933
        Me.Show()
    End Sub
End Class
