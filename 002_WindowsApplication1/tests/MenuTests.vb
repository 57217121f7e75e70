' Tests of StarSystemMenu, the start of 002: one button per form.
Public Class MenuTests

    <Fact>
    Public Sub EachButtonOpensItsFormWithTheStartupFolder()
        ' The Workspace is not passed to the menu, but its constructor makes the new folder the
        ' current directory, with its database and ini ready.
        Dim work As New Workspace()
        Dim menu As New StarSystemMenu
        menu.Show()
        Dim opened As New List(Of String)
        For Each button In {menu.SetupSys, menu.CreateSys, menu.SearchSys, menu.TextureSys}
            ' The handler is queued before the click because each button's form opens modally and
            ' the click returns only after the handler closes it.
            Modal.Answer(Sub(f)
                             opened.Add(f.Name)
                             f.Close()
                         End Sub)
            button.PerformClick()
        Next
        Assert.Equal({"Setup", "CreateStars", "SearchSystem", "SystemTextures"}, opened)
        menu.Dispose()
    End Sub
End Class
