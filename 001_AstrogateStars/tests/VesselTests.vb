' Tests of SetVessel (menu: Vessel Conf): places a vessel around a chosen body in a scenario.
Public Class VesselTests

    ''' <summary>
    ''' Parses space-separated numbers with the invariant culture, so "1 2.5 -3" gives {1, 2.5, -3}
    ''' whatever the machine's decimal separator.
    ''' </summary>
    Private Shared Function Vector(ByVal text As String) As Double()
        Return text.Split(" "c).Select(Function(x) Double.Parse(x, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture)).ToArray()
    End Function

    <Fact>
    Public Sub GetSystemScenarioCalculateAndWriteMakeModifiedScenario()
        ' The menu opens SetVessel, and SetVessel opens the search and scenario dialogs. Each
        ' nested Answer handler drives the dialog that the following click opens.
        Dim work As New Workspace()
        work.AddStar("505152", "Alpha", "G", "G2V", 1, 0)
        Modal.Messages.Clear()
        Dim menu As New MultiStarMenu
        menu.Show()
        Dim seen As New List(Of String)
        Dim rpos, rvel As String
        Dim first, second As String()
        Modal.Answer(Sub(f)
                         Dim vessel = CType(f, SetVessel)
                         Modal.Answer(Sub(s)
                                          Dim search = CType(s, SearchStars_Dialog)
                                          ' A range of 99 from Alpha's own coordinate finds Alpha.
                                          ' SelPlanet picks Alphab, whose radius and mass then
                                          ' fill SetVessel.
                                          search.TextBox4.Text = "99"
                                          search.TextBox1.Text = "505152"
                                          search.StarCoord.PerformClick()
                                          search.SelPlanet.PerformClick()
                                          search.OK_Button.PerformClick()
                                      End Sub)
                         vessel.GetSys.PerformClick()
                         seen.Add(String.Join("|", vessel.System_In.Text, vessel.Orbiting_Body.Text, vessel.BodyRadius.Text, vessel.BodyMass.Text, vessel.ScenarioBox.Visible))
                         Modal.Answer(Sub(s)
                                          Dim scenario = CType(s, Get_Scenario_Dialog)
                                          ' Picking Sample.scn and answering Yes to the first ship
                                          ' question chooses GL-01.
                                          Modal.Answer(Modal.PickFile(work.Orbiter & "/Scenarios/Sample.scn"), Modal.Reply(DialogResult.Yes))
                                          scenario.GetScen.PerformClick()
                                          scenario.OK_Button.PerformClick()
                                      End Sub)
                         vessel.GetScen.PerformClick()
                         seen.Add(String.Join("|", vessel.ScenName.Text, vessel.Ship_Name.Text, vessel.Module_Name.Text, vessel.ElementBox.Visible))
                         Modal.Leave(vessel.OrbitHeight, "400000")
                         ' 6771000 is the body radius 6371000 plus the 400000 height, so the orbit
                         ' is circular.
                         Modal.Leave(vessel.OrbitSMA, "6771000")
                         Modal.Leave(vessel.OrbitInc, "30")
                         Modal.Leave(vessel.OrbitLAN, "45")
                         Modal.Leave(vessel.Date_In, "01/01/2000 12:00:00 PM")
                         vessel.CalcParams.PerformClick()
                         rpos = vessel.RPOS_Out.Text
                         rvel = vessel.RVEL_Out.Text
                         vessel.ScenWrite.PerformClick()
                         first = IO.File.ReadAllLines(work.Orbiter & "/Scenarios/SampleMod.scn")
                         ' The other ship, whose state is ELEMENTS, and a date box never filled.
                         Modal.Answer(Sub(s)
                                          ' This time the answers are No and then Yes, so the
                                          ' second ship, SH-02, is chosen. Together with the first
                                          ' run, that makes three ship questions in all.
                                          Modal.Answer(Modal.PickFile(work.Orbiter & "/Scenarios/Sample.scn"), Modal.Reply(DialogResult.No), Modal.Reply(DialogResult.Yes))
                                          CType(s, Get_Scenario_Dialog).GetScen.PerformClick()
                                          CType(s, Get_Scenario_Dialog).OK_Button.PerformClick()
                                      End Sub)
                         vessel.GetScen.PerformClick()
                         ' An empty date box makes the scenario use the current time.
                         vessel.Date_In.Text = ""
                         vessel.ScenWrite.PerformClick()
                         second = IO.File.ReadAllLines(work.Orbiter & "/Scenarios/SampleMod.scn")
                         vessel.Close()
                     End Sub)
        menu.VesselConf.PerformClick()
        Assert.Equal({"Alpha System|Alphab|6371000|5.9736E+24|True", "Sample.scn|GL-01|DeltaGlider|True"}, seen)
        Assert.Equal({"Planet within HGZ.", "Use this ship?", "Use this ship?", "Use this ship?"}, Modal.Messages)

        Dim position = Vector(rpos)
        Dim velocity = Vector(rvel)
        ' The velocity check works out as follows. GM ≈ 6.674e-11 × 5.9736e24 ≈ 3.987e14, so
        ' sqrt(GM/6771000) ≈ 7673 m/s, which lies inside 7660 to 7680. A zero dot product means
        ' the velocity is perpendicular to the radius.
        Assert.Equal(6771000, Math.Sqrt(position.Sum(Function(x) x * x)), 0)
        Assert.InRange(Math.Sqrt(velocity.Sum(Function(x) x * x)), 7660, 7680)
        Assert.Equal(0, position(0) * velocity(0) + position(1) * velocity(1) + position(2) * velocity(2), 3)

        Dim lines = first
        Assert.Equal({"  System Alpha System", "  Ship GL-01"}, {lines(5), lines(10)})
        ' 51544.5 is the Modified Julian Date of the noon timestamp entered above.
        Assert.Equal(51544.5, Vector(lines(6).Substring(12)).Single())
        ' Dropping the RPOS and RVEL lines leaves the order to check. The chosen ship is set
        ' Orbiting Alphab with an AFCMODE line, and the other ship stays Landed.
        Assert.Equal({"GL-01:DeltaGlider", "  STATUS Orbiting Alphab", "  AFCMODE 7", "END", "SH-02:ShuttleA", "  STATUS Landed Alphab"}, lines.Skip(14).Take(8).Where(Function(l) Not l.StartsWith("  R")))
        Assert.Equal(position, Vector(lines(16).Substring(7)))
        Assert.Equal(velocity, Vector(lines(17).Substring(7)))
        Dim other = Vector(lines(22).Substring(7))
        Dim otherVelocity = Vector(lines(23).Substring(7))
        ' The other ship, stored as elements in Sample.scn, is written with state vectors at a
        ' radius of 6771050, perpendicular to its velocity.
        Assert.Equal(6771050, Math.Sqrt(other.Sum(Function(x) x * x)), 0)
        Assert.Equal(0, other(0) * otherVelocity(0) + other(1) * otherVelocity(1) + other(2) * otherVelocity(2), 1)
        Assert.Equal({"END", "END_SHIPS"}, lines.Skip(24))

        lines = second
        ' The date is compared against days counted from the same Modified Julian Date epoch. The
        ' 0.001-day tolerance is about 86 seconds.
        Dim today = (Date.Now - #11/17/1858#).TotalDays
        Assert.InRange(Vector(lines(6).Substring(12)).Single(), today - 0.001, today + 0.001)
        Assert.Equal(6771050, Math.Sqrt(Vector(lines(16).Substring(7)).Sum(Function(x) x * x)), 0)
        ' The roles swap. SH-02 is chosen and receives the vectors computed earlier, since
        ' CalcParams is not pressed again. GL-01 is now the converted ship at 6771050.
        Assert.Equal({"SH-02:ShuttleA", "  RPOS " & rpos, "  RVEL " & rvel}, {lines(20), lines(22), lines(23)})
        menu.Dispose()
    End Sub

    <Fact>
    Public Sub GetScenarioOffersOnlyTheShipListAndListsTheChosenFileAgain()
        Dim work As New Workspace()
        ' The appended HUD block is not a ship, so the two No answers cover every question asked.
        IO.File.AppendAllText(work.Orbiter & "/Scenarios/Sample.scn", vbLf & "BEGIN_HUD" & vbLf & "  TYPE Orbit" & vbLf & "END_HUD" & vbLf)
        Dim scenario As New Get_Scenario_Dialog With {.OrbiterLoc = work.Orbiter}
        scenario.Show()
        Modal.Messages.Clear()
        Modal.Answer(Modal.PickFile(work.Orbiter & "/Scenarios/Sample.scn"), Modal.Reply(DialogResult.No), Modal.Reply(DialogResult.No))
        scenario.GetScen.PerformClick()
        Assert.Equal({"Use this ship?", "Use this ship?"}, Modal.Messages)
        Dim listed As New List(Of String)
        Modal.Answer(Sub(f)
                         ' Collects items from ListViews placed directly on the form or one level
                         ' down. Cancelling closes the file picker without choosing a file.
                         Dim views = f.Controls.OfType(Of Control).SelectMany(Function(c) c.Controls.OfType(Of ListView)().Concat(If(TypeOf c Is ListView, {CType(c, ListView)}, {})))
                         listed.AddRange(views.SelectMany(Function(v) v.Items.OfType(Of ListViewItem)().Select(Function(i) i.Text)))
                         f.DialogResult = DialogResult.Cancel
                     End Sub)
        scenario.GetScen.PerformClick()
        Assert.Contains("Sample.scn", listed)
        scenario.Dispose()
    End Sub

    <Fact>
    Public Sub ElementBoxesRefuseWhatTheirChecksRefuse()
        ' The body radius is set by hand because the height check compares against it.
        Dim vessel As New SetVessel("", "", "", "")
        vessel.Show()
        vessel.BodyRadius.Text = "6371000"
        Modal.Messages.Clear()
        Modal.Answer()
        Modal.Leave(vessel.OrbitHeight, "high")
        ' A negative height is treated as inside the atmosphere. The accepted 400000 then sets the
        ' floor for the SMA, which is why 6000000 is refused.
        Modal.Leave(vessel.OrbitHeight, "-5")
        Modal.Leave(vessel.OrbitHeight, "400000")
        Modal.Leave(vessel.OrbitSMA, "6000000")
        Modal.Leave(vessel.OrbitInc, "95")
        ' The LAN must satisfy 0 ≤ value < 360, so 360 itself fails.
        Modal.Leave(vessel.OrbitLAN, "360")
        Modal.Leave(vessel.Date_In, "tomorrow")
        Assert.Equal({"Not a number, please re-enter.", "This orbit places the vessel within the Body's atmosphere, try again.",
                      "SMA lower than orbit, please change.", "Not a valid Inclination, please re-enter.",
                      "Must be greater than or equal to 0 and less than 360",
                      "Not a valid Log Number, use MM/DD/YYY HH:MM:SS xM or MMDDYYYYHHMMSSxM"}, Modal.Messages)
        ' The compact MMDDYYYYHHMMSSxM form is converted into a normal date. A month of 13 empties
        ' the box, and leaving the box empty fills it with a valid date.
        Modal.Leave(vessel.Date_In, "01152026103000PM")
        Assert.Equal(#1/15/2026 10:30:00 PM#, CDate(vessel.Date_In.Text))
        Modal.Leave(vessel.Date_In, "13452026103000PM")
        Assert.Equal("", vessel.Date_In.Text)
        Modal.Leave(vessel.Date_In, "")
        Assert.True(IsDate(vessel.Date_In.Text))
        vessel.Dispose()
    End Sub
End Class
