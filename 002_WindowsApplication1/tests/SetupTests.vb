' Tests of Setup: picks the database and the simulator's folder, writes MultiStarOrbiter.ini.
Public Class SetupTests

    <Fact>
    Public Sub SearchPicksDatabaseAndFolderThenSaveWritesIni()
        ' No ini is written, so Setup starts with nothing configured.
        Dim work As New Workspace(writeIni:=False)
        Dim form As New Setup(work.Folder)
        form.Show()
        ' The handlers answer the file dialog first and the folder dialog second, in the order the
        ' search opens them.
        Modal.Answer(Modal.PickFile(work.Database), Modal.PickFolder(work.Orbiter))
        form.GetData.PerformClick()
        form.CloseIt.PerformClick()
        ' Both locations are written as 505050 even though no ini existed beforehand.
        Assert.Equal({"[Orbiter Root Directory]", work.Orbiter, "[MultiStarOrbiter Root Directory]", work.Database,
                      "[Current Location]", "505050", "[Destination Location]", "505050"}, IO.File.ReadAllLines(work.Ini))
    End Sub

    <Fact>
    Public Sub OtherFileOrFolderIsRefusedAndNothingSaved()
        Dim work As New Workspace(writeIni:=False)
        Dim other = IO.Path.Combine(work.Folder, "Other.mdb")
        IO.File.Copy(work.Database, other)
        Dim form As New Setup(work.Folder)
        form.Show()
        ' Cleared after Show, so only the messages from the two searches and the close are
        ' counted.
        Modal.Messages.Clear()
        Modal.Answer(Modal.PickFile(other))
        form.GetData.PerformClick()
        ' The right database with the wrong folder is refused as well. Closing after two failed
        ' searches shows the third message and writes no ini.
        Modal.Answer(Modal.PickFile(work.Database), Modal.PickFolder(work.Folder))
        form.GetData.PerformClick()
        form.CloseIt.PerformClick()
        Assert.Equal({"Not an MultiStarOrbiter file", "Orbiter Directory not found: " & work.Folder, "Invaldid selections, try again"}, Modal.Messages)
        Assert.False(IO.File.Exists(work.Ini))
        form.Dispose()
    End Sub
End Class
