Imports System.IO
Public Class StarSystemMenu

    ''' <summary>
    ''' Holds the absolute path of the process's current folder, captured on Load. Each button
    ''' passes it to its child form's constructor as that form's starting directory.
    ''' </summary>
    Private CurDir As String

    Private Sub StarSystemMenu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Aligns the process current directory with My.Computer's view before "." is resolved, so
        ' CurDir becomes a full path rather than a relative one.
        Environment.CurrentDirectory = My.Computer.FileSystem.CurrentDirectory
        Dim InitialRoot As DirectoryInfo
        InitialRoot = New DirectoryInfo(".")
        CurDir = InitialRoot.FullName

    End Sub

    Private Sub SetupSys_Click(sender As System.Object, e As System.EventArgs) Handles SetupSys.Click
        Dim SetupForm As New Setup(CurDir)
        SetupForm.ShowDialog()
    End Sub

    Private Sub CreateSys_Click(sender As System.Object, e As System.EventArgs) Handles CreateSys.Click
        Dim CreateForm As New CreateStars(CurDir)
        CreateForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each form opens modally, so the menu waits until it closes. SearchSystem reads
    ''' MultiStarOrbiter.ini from this folder.
    ''' </summary>
    Private Sub SearchSys_Click(sender As System.Object, e As System.EventArgs) Handles SearchSys.Click
        Dim SearchForm As New SearchSystem(CurDir)
        SearchForm.ShowDialog()
    End Sub

    Private Sub TextureSys_Click(sender As System.Object, e As System.EventArgs) Handles TextureSys.Click
        Dim TextureForm As New SystemTextures(CurDir)
        TextureForm.ShowDialog()
    End Sub
End Class
