' Tests of SearchStars_Dialog: search star systems, choose a destination; and of PrintConf.
Public Class SearchTests
    ''' <summary>
    ''' xUnit builds a new instance for every Fact, so each test gets its own workspace centred on
    ''' 505050.
    ''' </summary>
    Private ReadOnly Work As New Workspace("505050", "505050")

    Public Sub New()
        ' Measured from 505050, Alpha at (50,51,52) lies sqrt(1+4) ≈ 2.24 away, Beta at (54,54,54)
        ' lies sqrt(48) ≈ 6.93 away, and Gamma at (55,50,50) lies exactly 5 away. A range of 5
        ' therefore takes Alpha and Gamma but not Beta. The assertions below show Alpha with two
        ' planets of two moons each, and Gamma with one planet and no moons.
        Work.AddStar("505152", "Alpha", "K", "K5V", 2, 2, 3.5E+10)
        Work.AddStar("545454", "Beta", "G", "G2V", 0, 0)
        Work.AddStar("555050", "Gamma", "G", "G2V", 1, 0)
        Modal.Messages.Clear()
    End Sub

    ''' <summary>
    ''' Opens the search dialog at 505050 against the workspace database. TextBox4 holds the range
    ''' and TextBox1 the entry, which each search button reads as a coordinate, a name or a type.
    ''' </summary>
    Private Function OpenDialog(ByVal range As String, ByVal entry As String) As SearchStars_Dialog
        Dim dialog As New SearchStars_Dialog With {.Location_In = "505050", .Location_Out = "505050", .MultiStar_In = "MultiStarOrbiter.mdb", .Path_In = Work.Database, .Orbiter_in = Work.Orbiter}
        dialog.Show()
        dialog.TextBox4.Text = range
        dialog.TextBox1.Text = entry
        Return dialog
    End Function

    <Fact>
    Public Sub CoordinateSearchShowsFirstStarAndPagesWithinRange()
        Dim dialog = OpenDialog("5", "505050")
        Modal.Answer()
        dialog.StarCoord.PerformClick()
        ' TextBox5 shows the number of matches. The first star, its first planet and that planet's
        ' first moon are filled in at once.
        Assert.Equal({"3", "Alpha", "Alphab", "Alphab1"}, {dialog.TextBox5.Text, dialog.Star_NameTextBox.Text, dialog.Planet_NameTextBox.Text, dialog.Moon_NameTextBox.Text})
        Assert.True(dialog.NextStar.Visible And dialog.NextPlan.Visible And dialog.NextMoon.Visible)
        Assert.False(dialog.PrevStar.Visible Or dialog.PrevPlan.Visible Or dialog.PrevMoon.Visible)
        Assert.Empty(Modal.Messages)

        ' A Next or Prev button is visible only while a later or earlier item exists at that
        ' level. Paging a planet resets the moon list to its first moon.
        dialog.NextMoon.PerformClick()
        Assert.Equal("Alphab2", dialog.Moon_NameTextBox.Text)
        Assert.True(dialog.PrevMoon.Visible And Not dialog.NextMoon.Visible)
        dialog.NextPlan.PerformClick()
        Assert.Equal({"Alphac", "Alphac1"}, {dialog.Planet_NameTextBox.Text, dialog.Moon_NameTextBox.Text})
        Assert.True(dialog.PrevPlan.Visible And Not dialog.NextPlan.Visible)
        ' The HGZ message is raised when Alphac is shown, and it is the only message so far.
        Assert.Equal({"Planet Alphac within HGZ."}, Modal.Messages)
        dialog.PrevPlan.PerformClick()
        Assert.Equal("Alphab", dialog.Planet_NameTextBox.Text)

        dialog.NextStar.PerformClick()
        ' Gamma lies exactly 5 away and is still listed, so the range bound is inclusive. TextBox6
        ' shows the distance. Gamma has no moons, so the moon box is hidden.
        Assert.Equal({"Gamma", "5.000", "Gammab"}, {dialog.Star_NameTextBox.Text, dialog.TextBox6.Text, dialog.Planet_NameTextBox.Text})
        Assert.True(dialog.PrevStar.Visible And Not dialog.NextStar.Visible And Not dialog.MoonsBox.Visible)
        dialog.PrevStar.PerformClick()
        Assert.Equal("Alpha", dialog.Star_NameTextBox.Text)
        dialog.Dispose()
    End Sub

    <Fact>
    Public Sub NameStellarTypeAndStarTypeSearchesFilterWithinRange()
        ' The lowercase entry still finds Gamma. The later type searches also keep the range
        ' limit, so Beta, which is out of range, never appears in a count.
        Dim dialog = OpenDialog("5", "gamma")
        Modal.Answer()
        dialog.StarName.PerformClick()
        Assert.Equal({"1", "Gamma"}, {dialog.TextBox5.Text, dialog.Star_NameTextBox.Text})
        dialog.TextBox1.Text = "K"
        dialog.StellarType.PerformClick()
        Assert.Equal({"1", "Alpha"}, {dialog.TextBox5.Text, dialog.Star_NameTextBox.Text})
        dialog.TextBox1.Text = "G2V"
        dialog.StarType.PerformClick()
        Assert.Equal({"2", "Gamma"}, {dialog.TextBox5.Text, dialog.Star_NameTextBox.Text})
        dialog.Dispose()
    End Sub

    <Fact>
    Public Sub SearchRefusesBadEntriesAndReportsNothingFound()
        ' The coordinate search with four digits fails first. Leaving the range box with 100 fails
        ' next, since 1 to 99 is required. An unknown name reports nothing found.
        Dim dialog = OpenDialog("5", "5050")
        Modal.Answer()
        dialog.StarCoord.PerformClick()
        Modal.Leave(dialog.TextBox4, "100")
        dialog.TextBox4.Text = "5"
        dialog.TextBox1.Text = "Nobody"
        dialog.StarName.PerformClick()
        ' Only the database name changes, with the path kept the same, yet the search is refused
        ' as the wrong kind of file.
        dialog.MultiStar_In = "Other.mdb"
        dialog.StarName.PerformClick()
        Assert.Equal({"Not a valid coordinate, please reenter.", "Must be a number between 1 and 99 inclusive.",
                      "Nothing found for selection", "Not an MultiStarOrbiter file"}, Modal.Messages)
        dialog.Dispose()
    End Sub

    <Fact>
    Public Sub SelectionsSetDestinationIdAndTypeAndOkReturnsToMenu()
        Dim dialog = OpenDialog("5", "505050")
        dialog.StarCoord.PerformClick()
        Dim chosen As New List(Of String)
        ' Selection IDs grow by two digits per level. Planet 01 of star 505152 is 50515201, and
        ' moon 01 of that planet is 5051520101. The type letter is P, M or S. Planet and moon
        ' picks put the body name in Orbit_Body, while a system pick sets Location_Out to the star
        ' coordinate.
        dialog.SelPlanet.PerformClick()
        chosen.Add(dialog.System_ID & " " & dialog.System_Type & " " & dialog.Orbit_Body)
        dialog.SelMoon.PerformClick()
        chosen.Add(dialog.System_ID & " " & dialog.System_Type & " " & dialog.Orbit_Body)
        dialog.SelectSys.PerformClick()
        chosen.Add(dialog.System_ID & " " & dialog.System_Type & " " & dialog.Location_Out)
        Assert.Equal({"50515201 P Alphab", "5051520101 M Alphab1", "505152 S 505152"}, chosen)
        dialog.Dispose()

        Dim menu As New MultiStarMenu
        menu.Show()
        ' NextStar moves from Alpha to Gamma. Selecting Gamma and pressing OK gives the menu its
        ' coordinate as the new destination.
        Modal.Answer(Sub(f)
                         Dim search = CType(f, SearchStars_Dialog)
                         search.TextBox4.Text = "5"
                         search.TextBox1.Text = "505050"
                         search.StarCoord.PerformClick()
                         search.NextStar.PerformClick()
                         search.SelectSys.PerformClick()
                         search.OK_Button.PerformClick()
                     End Sub)
        menu.EditSys.PerformClick()
        Assert.Equal("555050", menu.Dest_Coord.Text)
        menu.Dispose()
    End Sub

    <Fact>
    Public Sub PrintConfWritesConfigurationAndTextures()
        ' The seeded textures let the assertions below check the copies. The K-type star gets
        ' SunMapK.dds copied to SunMap.dds, and Alphac's texture is copied from Venus.tex.
        IO.File.WriteAllText(Work.Orbiter & "/Textures/SunMapK.dds", "K")
        IO.File.WriteAllText(Work.Orbiter & "/Textures/Venus.tex", "Venus")
        Dim dialog = OpenDialog("5", "505050")
        dialog.StarCoord.PerformClick()
        dialog.SelectSys.PerformClick()
        Dim progress As New List(Of String)
        Modal.Answer(Sub(f)
                         Dim print = CType(f, PrintConf)
                         progress.Add(print.ProgressBox.Text)
                         ' The inner Answer is queued before PrintSys so its confirmation is
                         ' answered OK. The progress box goes from Waiting to Done.
                         Modal.Answer(Modal.Reply(DialogResult.OK))
                         print.PrintSys.PerformClick()
                         progress.Add(print.ProgressBox.Text)
                         print.CloseForm.PerformClick()
                     End Sub)
        dialog.PrintConf.PerformClick()
        Assert.Equal({"Waiting", "Done"}, progress)
        Assert.Equal({" Are you sure?"}, Modal.Messages)
        Dim config = Work.Orbiter & "/Config/"
        ' The system file lists the star and then each planet, with that planet's moons keyed by
        ' the planet name and numbered per parent.
        Assert.Equal({"; === Configuration file for the Star system ===", "Name = Alpha System", "", "Star1 = Alpha", "Planet1 = Alphab",
                      "Alphab:Moon1 = Alphab1", "Alphab:Moon2 = Alphab2", "Planet2 = Alphac", "Alphac:Moon1 = Alphac1", "Alphac:Moon2 = Alphac2"},
                     IO.File.ReadAllLines(config & "Alpha System.cfg"))
        ' One config file is written per body, plus one named Su.
        For Each body In {"Alpha", "Su", "Alphab", "Alphac", "Alphab1", "Alphab2", "Alphac1", "Alphac2"}
            Assert.True(IO.File.Exists(config & body & ".cfg"), body)
        Next
        Dim planet = IO.File.ReadAllText(config & "Alphac.cfg")
        Assert.Contains("SemiMajorAxis = 70000000000", planet)
        Assert.Contains("AtmPressure0 = 101325", planet)
        Assert.DoesNotContain("Ring Parameters", planet)
        Assert.Equal("K", IO.File.ReadAllText(Work.Orbiter & "/Textures/SunMap.dds"))
        Assert.Equal("Venus", IO.File.ReadAllText(Work.Orbiter & "/Textures/Alphac.tex"))
        Assert.True(IO.File.Exists(Work.Orbiter & "/Textures/Alphac2.tex"))
        dialog.Dispose()
    End Sub

    <Fact>
    Public Sub PrintConfWritesIntoTheSelectedFolderAndReportsUnknownSystem()
        Dim elsewhere = Work.Folder & "/Elsewhere"
        ' Copying the Orbiter tree gives the other folder the same layout. After it is picked,
        ' PrintSys writes only there.
        Microsoft.VisualBasic.FileIO.FileSystem.CopyDirectory(Work.Orbiter, elsewhere)
        Dim print As New PrintConf("555050", Work.Orbiter, Work.Database)
        print.Show()
        Modal.Answer(Modal.PickFolder(elsewhere))
        print.SelectOrbiter.PerformClick()
        Modal.Answer(Modal.Reply(DialogResult.OK))
        print.PrintSys.PerformClick()
        Assert.True(IO.File.Exists(elsewhere & "/Config/Gamma.cfg"))
        Assert.False(IO.File.Exists(Work.Orbiter & "/Config/Gamma.cfg"))

        ' A coordinate with no system in the database only reports it, and it writes nothing.
        print.SysCoord.Text = "010101"
        Modal.Answer(Modal.Reply(DialogResult.OK))
        print.PrintSys.PerformClick()
        Assert.Equal("System not found 010101", Modal.Messages.Last())
        print.Dispose()
    End Sub
End Class
