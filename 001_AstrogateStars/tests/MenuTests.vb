' Tests of MultiStarMenu: start, astrogate, remember location.
Public Class MenuTests

    <Fact>
    Public Sub StartShowsLocationsAndSearchButtonsOnlyWithIni()
        Dim work As New Workspace("101010", "131422")
        Dim menu As New MultiStarMenu
        menu.Show()
        ' The menu reads both locations from the workspace ini. The three cases are a valid ini,
        ' an ini naming a database that does not exist, and no ini at all. Only the first case
        ' leaves both search buttons visible.
        Assert.Equal("101010", menu.Curnt_Coord.Text)
        Assert.Equal("131422", menu.Dest_Coord.Text)
        Assert.True(menu.CreateSys.Visible And menu.EditSys.Visible)
        menu.Dispose()

        ' Rewriting the ini with an unknown database name hides both search buttons. The last
        ' message shown names that database.
        IO.File.WriteAllLines(work.Ini, {"[Orbiter Root Directory]", work.Orbiter, "[MultiStarOrbiter Root Directory]", "x.mdb"})
        Modal.Answer()
        menu = New MultiStarMenu
        menu.Show()
        Assert.False(menu.CreateSys.Visible Or menu.EditSys.Visible)
        Assert.Equal("MultiStarOrbiter database not found: x.mdb", Modal.Messages.Last())
        menu.Dispose()

        IO.File.Delete(work.Ini)
        menu = New MultiStarMenu
        menu.Show()
        Assert.False(menu.CreateSys.Visible Or menu.EditSys.Visible)
        menu.Dispose()
    End Sub

    <Fact>
    Public Sub AstrogateCalculatesJumpsAndHandsBackCoordinates()
        Dim work As New Workspace("101010", "131422")
        Dim menu As New MultiStarMenu
        menu.Show()
        Dim seen As New List(Of String)
        ' The handler drives the astrogation dialog that CreateSys opens, recording its fields
        ' after each step.
        Modal.Answer(Sub(f)
                         Dim nav = CType(f, Astrogate_Dialog)
                         ' Each location is three two-digit pairs, so the start is (10,10,10) and
                         ' the destination is (13,14,22). The six input boxes are concatenated
                         ' back into both strings.
                         seen.Add(nav.X1_In.Text & nav.Y1_In.Text & nav.Z1_In.Text & nav.X2_In.Text & nav.Y2_In.Text & nav.Z2_In.Text)
                         nav.Range_In.Text = "5"
                         nav.CalcAng.PerformClick()
                         seen.Add(nav.Tot_Dist.Text)
                         seen.Add(nav.XY_Course_Out.Text & " " & nav.XZ_Course_Out.Text)
                         seen.Add(nav.Next_X.Text & "," & nav.Next_Y.Text & "," & nav.Next_Z.Text)
                         nav.JumpSw.PerformClick()
                         seen.Add(nav.X1_In.Text & "," & nav.Y1_In.Text & "," & nav.Z1_In.Text)
                         nav.OK_Button.PerformClick()
                     End Sub)
        menu.CreateSys.PerformClick()
        ' The expected values follow from the offsets (3,4,12). The distance is sqrt(9+16+144) =
        ' 13. A 5-unit step gives 10+5·3/13 ≈ 11.2, 10+5·4/13 ≈ 11.5 and 10+5·12/13 ≈ 14.6, shown
        ' as 11,11,15. JumpSw copies that point into the start fields, and OK hands it back to the
        ' menu as 111115, while the destination stays as it was.
        Assert.Equal({"101010131422", "13.000", "36.870 284.036", "11,11,15", "11,11,15"}, seen)
        Assert.Equal("111115", menu.Curnt_Coord.Text)
        Assert.Equal("131422", menu.Dest_Coord.Text)
        menu.Dispose()
    End Sub

    <Fact>
    Public Sub AstrogateStepsAlongASingleAxis()
        Dim steps As New List(Of String)
        ' Each destination lies 10 units from 101010 along one axis, in both directions. A range
        ' of 5 therefore moves exactly half way, and only on that axis.
        For Each destination In {"201010", "001010", "102010", "100010", "101020", "101000"}
            Dim nav As New Astrogate_Dialog With {.CurCoord = "101010", .DestCoord = destination}
            nav.Show()
            nav.Range_In.Text = "5"
            nav.CalcAng.PerformClick()
            steps.Add(nav.Next_X.Text & "," & nav.Next_Y.Text & "," & nav.Next_Z.Text)
            nav.Dispose()
        Next
        Assert.Equal({"15,10,10", "5,10,10", "10,15,10", "10,5,10", "10,10,15", "10,10,5"}, steps)
    End Sub

    <Fact>
    Public Sub AstrogateRefusesBadEntries()
        Dim nav As New Astrogate_Dialog With {.CurCoord = "101010", .DestCoord = "131422"}
        nav.Show()
        Modal.Messages.Clear()
        Modal.Answer()
        Modal.Leave(nav.X1_In, "abc")
        Modal.Leave(nav.Z2_In, "120")
        Modal.Leave(nav.XY_Hdg, "360")
        Modal.Leave(nav.Range_In, "7")
        ' One message per refused entry, in order. "abc" is not a number, 120 is outside the
        ' two-digit range 0 to 99, 360 is not accepted as a heading, and 7 is refused as a range.
        Assert.Equal({"X1 point value is not a number, please reenter.", "A number between 0 and 99 inclusive is needed.",
                      "Not a valid heading, please reenter.", "Not a valid Range, please reenter."}, Modal.Messages)
        nav.Dispose()
    End Sub

    <Fact>
    Public Sub ClosingRewritesIniOnlyWhenALocationChanged()
        Dim work As New Workspace("101010", "131422")
        Dim before = IO.File.ReadAllText(work.Ini)
        ' Converting line ends to CRLF marks the file. Closing without any change must leave it
        ' untouched, so the CRLF survives.
        IO.File.WriteAllText(work.Ini, before.Replace(vbLf, vbCrLf))
        Dim menu As New MultiStarMenu
        menu.Show()
        menu.Close()
        Assert.Contains(vbCrLf, IO.File.ReadAllText(work.Ini))

        menu = New MultiStarMenu
        menu.Show()
        Modal.Answer(Sub(f)
                         Dim nav = CType(f, Astrogate_Dialog)
                         ' Setting X2 to 20 turns the destination into 201422. Closing then
                         ' rewrites the ini with both location sections added. No jump was made,
                         ' so the current location stays 101010.
                         nav.X2_In.Text = "20"
                         nav.OK_Button.PerformClick()
                     End Sub)
        menu.CreateSys.PerformClick()
        menu.Close()
        Assert.Equal({"[Orbiter Root Directory]", work.Orbiter, "[MultiStarOrbiter Root Directory]", work.Database,
                      "[Current Location]", "101010", "[Destination Location]", "201422"}, IO.File.ReadAllLines(work.Ini))
    End Sub
End Class
