' Lets the user step through stars, their planets and their planets' moons in an OleDb database,
' showing one record of each level at a time in the dialog's text boxes. Star stepping skips stars
' whose distance from CurLoc is above the limit typed in TextBox4. Loading a star clears the
' planet and moon views and rebuilds the planet count and list query from the star's Star_Coord.
' Loading a planet does the same for moons from its Planet_IDX. Shared fields link the handlers:
' CurntStar, CurntPlanet and CurntMoon are row indexes into the result sets of Starsql, Planetsql
' and Moonsql, bounded by StarCount, PlanetCount and MoonCount, and all of them use the connection
' con. Every handler first calls TestPath and does nothing when it returns 2.
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing.Image
Imports System.Drawing.Color
Imports System.Convert
Imports System.Data.SqlClient

Partial Public Class SearchStars_Dialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves to the next star that lies within the distance limit. TestStar both measures a star
    ''' and reloads the star DataSet, so each loop pass runs Starsql again. If every remaining star
    ''' is too far away, the handler returns early: CurntStar is left on the last index, the Next
    ''' controls are hidden, and the star fields keep their old values.
    ''' </summary>
    Private Sub NextStar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextStar.Click


        ' TestPath returns 2 for an empty path or a file name other than MultiStarOrbiter.mdb. It
        ' has already shown a message box by then, so the click is simply dropped.
        If TestPath(path, pathtest) = 2 Then
            Return
        End If

        ' At the last star the index is not advanced, and only the visibility refresh at the end
        ' of the handler runs.
        If CurntStar < StarCount - 1 Then
            CurntStar = CurntStar + 1
            Dim StarDist As Double = TestStar(Starsql, CurntStar, con)
            ' The loop skips a star while it is farther than the limit. A result of 0 ends the
            ' loop, and TestStar returns 0 both for a missing row and for a star at CurLoc itself.
            ' Val of an empty TextBox4 gives 0, so then every star at a positive distance is
            ' skipped. Example: CurLoc "010203" and Star_Coord "040607" give sqrt(9+16+16) ≈
            ' 6.403, which is skipped under a limit of 5.
            Do While StarDist > Val(TextBox4.Text) And StarDist > 0

                If CurntStar = StarCount - 1 Then
                    NextStar.Visible = False
                    Label12.Visible = False
                    Return
                End If

                CurntStar = CurntStar + 1
                StarDist = TestStar(Starsql, CurntStar, con)

            Loop

            ' The same four visibility checks are repeated after the End If below, so they also
            ' run when the index did not move.
            If CurntStar < StarCount - 1 Then
                NextStar.Visible = True
                Label12.Visible = True
            End If

            If CurntStar > 0 Then
                PrevStar.Visible = True
                Label11.Visible = True
            End If

            If CurntStar = StarCount - 1 Then
                NextStar.Visible = False
                Label12.Visible = False
            End If

            If CurntStar = 0 Then
                PrevStar.Visible = False
                Label11.Visible = False
            End If

            ' Shows the distance of the star that was landed on to three decimals, for example
            ' 6.403.
            TextBox6.Text = FormatNumber(StarDist, 3)
            InnerBound.Text = ""
            OuterBound.Text = ""
            CurPos.Text = ""

            ' Fills Star_CoordTextBox and NbrPlanetsTextBox for the new row. Both values are read
            ' below to build the planet queries, so this call must come before them.
            ShowStarData(Starsql, CurntStar, con)

            Call ClearPlanets()
            Call ClearMoons()

            ' Val of the planet count taken from the star row. When it is 0, only the planet and
            ' moon clearing above takes effect.
            If Val(NbrPlanetsTextBox.Text) > 0 Then

                ' A Next button is useful only when there is a second planet to step to.
                If Val(NbrPlanetsTextBox.Text) > 1 Then
                    NextPlan.Visible = True
                    Label7.Visible = True
                End If
                ' OleDb binds parameters by position at the "?" marker, so the name "@StarCoord"
                ' has no effect on the binding.
                Planetcmd = New OleDbCommand("SELECT Count(*) FROM Planets WHERE Star_Coord = ?", con)
                Planetcmd.Parameters.AddWithValue("@StarCoord", Star_CoordTextBox.Text)
                ' The list query is built as text, with single quotes doubled so that a coordinate
                ' such as O'X becomes 'O''X'. Ordering by SemiMajorAxis makes row index 0 the
                ' planet with the smallest axis, and CurntPlanet steps outward from there.
                Planetsql = "SELECT * FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"

                ' GetPlanetCount returns the scalar count as a string. It opens con if it is
                ' closed and always closes it afterwards.
                PlanetCount = GetPlanetCount(con, Planetcmd)
                CurntPlanet = 0

                ' ShowPlanetData also overwrites Star_CoordTextBox and fills NbrMoonsTextBox and
                ' Planet_IDXTextBox, which the moon block reads next.
                ShowPlanetData(Planetsql, CurntPlanet, con)

                Call GetHGZ(con)

                ' After GetHGZ, the planet's semi-major axis is tested against Inner_Boundry and
                ' Outer_Boundry, and both ends count as inside. Example: bounds 0.95 and 1.37 with
                ' an axis of 1.0 bring up the message.
                If Val(SemiMajorAxisTextBox.Text) >= Inner_Boundry And Val(SemiMajorAxisTextBox.Text) <= Outer_Boundry Then
                    Dim strvar As String
                    strvar = "Planet " + Planet_NameTextBox.Text + " within HGZ."
                    MsgBox(strvar)
                End If

                If Val(NbrMoonsTextBox.Text) > 0 Then

                    If Val(NbrMoonsTextBox.Text) > 1 Then
                        NextMoon.Visible = True
                        Label10.Visible = True
                    End If

                    ' Same pattern as the planet queries, keyed on the Planet_IDX just shown. The
                    ' moon list query compares Planet_IDX as a quoted text value.
                    Mooncmd = New OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = ?", con)
                    Mooncmd.Parameters.AddWithValue("@PlanetIdx", Planet_IDXTextBox.Text)
                    Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"
                    MoonCount = GetMoonCount(con, Mooncmd)
                    CurntMoon = 0

                    ' Shows the first moon, which is the one with the smallest SemiMajorAxis for
                    ' this planet.
                    ShowMoonData(Moonsql, CurntMoon, con)

                End If
            End If
        End If
        ' The "=" checks come after the "<" and ">" checks so they can override them. With
        ' StarCount 1 and CurntStar 0, the first two set nothing and the last two hide both Next
        ' and Prev.
        If CurntStar < StarCount - 1 Then
            NextStar.Visible = True
            Label12.Visible = True
        End If

        If CurntStar > 0 Then
            PrevStar.Visible = True
            Label11.Visible = True
        End If

        If CurntStar = StarCount - 1 Then
            NextStar.Visible = False
            Label12.Visible = False
        End If

        If CurntStar = 0 Then
            PrevStar.Visible = False
            Label11.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of NextStar_Click that walks toward index 0. When no earlier star is within the
    ''' limit, it returns at index 0 with the Prev controls hidden and the star fields unchanged.
    ''' </summary>
    Private Sub PrevStar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrevStar.Click

        If TestPath(path, pathtest) = 2 Then
            Return
        End If

        If CurntStar > 0 Then

            CurntStar = CurntStar - 1
            Dim StarDist As Double = TestStar(Starsql, CurntStar, con)
            ' Same stop rule as the forward loop: a distance of 0 or one within the TextBox4 limit
            ' ends the search.
            Do While StarDist > Val(TextBox4.Text) And StarDist > 0

                If CurntStar = 0 Then
                    PrevStar.Visible = False
                    Label11.Visible = False
                    Return
                End If

                CurntStar = CurntStar - 1
                StarDist = TestStar(Starsql, CurntStar, con)

            Loop

            ' Unlike the forward handler, the distance is written before the visibility checks,
            ' which has no effect on the result.
            TextBox6.Text = FormatNumber(StarDist, 3)

            If CurntStar < StarCount - 1 Then
                NextStar.Visible = True
                Label12.Visible = True
            End If

            If CurntStar > 0 Then
                PrevStar.Visible = True
                Label11.Visible = True
            End If

            If CurntStar = StarCount - 1 Then
                NextStar.Visible = False
                Label12.Visible = False
            End If

            If CurntStar = 0 Then
                PrevStar.Visible = False
                Label11.Visible = False
            End If

            InnerBound.Text = ""
            OuterBound.Text = ""
            CurPos.Text = ""

            ShowStarData(Starsql, CurntStar, con)

            Call ClearPlanets()
            Call ClearMoons()

            If Val(NbrPlanetsTextBox.Text) > 0 Then

                If Val(NbrPlanetsTextBox.Text) > 1 Then
                    NextPlan.Visible = True
                    Label7.Visible = True
                End If
                Planetcmd = New OleDbCommand("SELECT Count(*) FROM Planets WHERE Star_Coord = ?", con)
                Planetcmd.Parameters.AddWithValue("@StarCoord", Star_CoordTextBox.Text)
                ' Rebuilt from the newly shown star so that NextPlan and PrevPlan step through
                ' that star's planets.
                Planetsql = "SELECT * FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"

                PlanetCount = GetPlanetCount(con, Planetcmd)
                CurntPlanet = 0

                ShowPlanetData(Planetsql, CurntPlanet, con)

                Call GetHGZ(con)

                ' Like the forward handler, this checks only the first planet of the new star
                ' against the bounds GetHGZ leaves behind.
                If Val(SemiMajorAxisTextBox.Text) >= Inner_Boundry And Val(SemiMajorAxisTextBox.Text) <= Outer_Boundry Then
                    Dim strvar As String = "Planet " + Planet_NameTextBox.Text + " within HGZ."
                    MsgBox(strvar)
                End If

                If Val(NbrMoonsTextBox.Text) > 0 Then

                    If Val(NbrMoonsTextBox.Text) > 1 Then
                        NextMoon.Visible = True
                        Label10.Visible = True
                    End If

                    Mooncmd = New OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = ?", con)
                    Mooncmd.Parameters.AddWithValue("@PlanetIdx", Planet_IDXTextBox.Text)
                    Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"
                    MoonCount = GetMoonCount(con, Mooncmd)
                    CurntMoon = 0

                    ShowMoonData(Moonsql, CurntMoon, con)

                End If
            End If
        End If
        ' Final visibility refresh, which also runs when CurntStar was already 0 and nothing
        ' moved.
        If CurntStar < StarCount - 1 Then
            NextStar.Visible = True
            Label12.Visible = True
        End If

        If CurntStar > 0 Then
            PrevStar.Visible = True
            Label11.Visible = True
        End If

        If CurntStar = StarCount - 1 Then
            NextStar.Visible = False
            Label12.Visible = False
        End If

        If CurntStar = 0 Then
            PrevStar.Visible = False
            Label11.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Advances to the next planet of the current star, reruns the habitable-zone check for it and
    ''' rebuilds the moon view for its Planet_IDX. Planetsql and PlanetCount come from the last star
    ''' load.
    ''' </summary>
    Private Sub NextPlan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextPlan.Click

        If TestPath(path, pathtest) = 2 Then
            Return
        End If

        ' At the last planet nothing reloads, and only the button states are refreshed.
        If CurntPlanet < PlanetCount - 1 Then
            CurntPlanet = CurntPlanet + 1
            ' The whole planet query runs again, and then row CurntPlanet is displayed.
            ShowPlanetData(Planetsql, CurntPlanet, con)

            ' GetHGZ is called again for every planet before the bounds comparison that follows.
            Call GetHGZ(con)

            If Val(SemiMajorAxisTextBox.Text) >= Inner_Boundry And Val(SemiMajorAxisTextBox.Text) <= Outer_Boundry Then
                Dim strvar As String = "Planet " + Planet_NameTextBox.Text + " within HGZ."
                MsgBox(strvar)
            End If

            ' Moons of the previous planet are cleared before NbrMoonsTextBox of the new planet is
            ' checked.
            Call ClearMoons()

            If Val(NbrMoonsTextBox.Text) > 0 Then

                If Val(NbrMoonsTextBox.Text) > 1 Then
                    NextMoon.Visible = True
                    Label10.Visible = True
                End If

                Mooncmd = New OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = ?", con)
                Mooncmd.Parameters.AddWithValue("@PlanetIdx", Planet_IDXTextBox.Text)
                ' Moonsql is replaced here, so NextMoon and PrevMoon afterwards index into this
                ' planet's moons.
                Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"
                MoonCount = GetMoonCount(con, Mooncmd)
                CurntMoon = 0

                ShowMoonData(Moonsql, CurntMoon, con)

            End If
        End If

        ' Example: PlanetCount 3 and CurntPlanet 2 show Prev and hide Next.
        If CurntPlanet < PlanetCount - 1 Then
            NextPlan.Visible = True
            Label7.Visible = True
        End If

        If CurntPlanet > 0 Then
            PrevPlan.Visible = True
            Label8.Visible = True
        End If

        If CurntPlanet = PlanetCount - 1 Then
            NextPlan.Visible = False
            Label7.Visible = False
        End If

        If CurntPlanet = 0 Then
            PrevPlan.Visible = False
            Label8.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Mirror of NextPlan_Click that steps toward the innermost planet and rebuilds that planet's
    ''' moons the same way.
    ''' </summary>
    Private Sub PrevPlan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrevPlan.Click

        If TestPath(path, pathtest) = 2 Then
            Return
        End If

        ' At index 0 nothing reloads, and only the button states are refreshed.
        If CurntPlanet > 0 Then
            CurntPlanet = CurntPlanet - 1
            ShowPlanetData(Planetsql, CurntPlanet, con)

            Call GetHGZ(con)

            If Val(SemiMajorAxisTextBox.Text) >= Inner_Boundry And Val(SemiMajorAxisTextBox.Text) <= Outer_Boundry Then
                Dim strvar As String = "Planet " + Planet_NameTextBox.Text + " within HGZ."
                MsgBox(strvar)
            End If

            ' The moon list is reset so that index 0 refers to the newly selected planet's moons.
            Call ClearMoons()

            If Val(NbrMoonsTextBox.Text) > 0 Then

                If Val(NbrMoonsTextBox.Text) > 1 Then
                    NextMoon.Visible = True
                    Label10.Visible = True
                End If

                Mooncmd = New OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = ?", con)
                Mooncmd.Parameters.AddWithValue("@PlanetIdx", Planet_IDXTextBox.Text)
                Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"
                MoonCount = GetMoonCount(con, Mooncmd)
                CurntMoon = 0

                ShowMoonData(Moonsql, CurntMoon, con)

            End If
        End If

        ' Same order as the other handlers: the "=" checks run last so they win at the ends of the
        ' range.
        If CurntPlanet < PlanetCount - 1 Then
            NextPlan.Visible = True
            Label7.Visible = True
        End If

        If CurntPlanet > 0 Then
            PrevPlan.Visible = True
            Label8.Visible = True
        End If

        If CurntPlanet = PlanetCount - 1 Then
            NextPlan.Visible = False
            Label7.Visible = False
        End If

        If CurntPlanet = 0 Then
            PrevPlan.Visible = False
            Label8.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Only moves the moon index and redisplays a row. It relies on Moonsql and MoonCount set by
    ''' the last planet load, and no other data is refreshed.
    ''' </summary>
    Private Sub NextMoon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextMoon.Click

        If TestPath(path, pathtest) = 2 Then
            Return
        End If

        If CurntMoon < MoonCount - 1 Then
            CurntMoon = CurntMoon + 1
            ShowMoonData(Moonsql, CurntMoon, con)
        End If

        ' Example: MoonCount 3 and CurntMoon 2 hide Next and show Prev. With MoonCount 0 the index
        ' stays at 0, so Next stays visible and Prev is hidden.
        If CurntMoon < MoonCount - 1 Then
            NextMoon.Visible = True
            Label10.Visible = True
        End If

        If CurntMoon > 0 Then
            PrevMoon.Visible = True
            Label9.Visible = True
        End If

        If CurntMoon = MoonCount - 1 Then
            NextMoon.Visible = False
            Label10.Visible = False
        End If

        If CurntMoon = 0 Then
            PrevMoon.Visible = False
            Label9.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Mirror of NextMoon_Click that steps toward the innermost moon.
    ''' </summary>
    Private Sub PrevMoon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrevMoon.Click

        If TestPath(path, pathtest) = 2 Then
            Return
        End If

        ' At index 0 the row is not reloaded, and only the button states are refreshed.
        If CurntMoon > 0 Then
            CurntMoon = CurntMoon - 1
            ShowMoonData(Moonsql, CurntMoon, con)
        End If

        If CurntMoon < MoonCount - 1 Then
            NextMoon.Visible = True
            Label10.Visible = True
        End If

        If CurntMoon > 0 Then
            PrevMoon.Visible = True
            Label9.Visible = True
        End If

        If CurntMoon = MoonCount - 1 Then
            NextMoon.Visible = False
            Label10.Visible = False
        End If

        If CurntMoon = 0 Then
            PrevMoon.Visible = False
            Label9.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Returns 1 when a file is chosen and its name is MultiStarOrbiter.mdb, and 2 otherwise, after
    ''' showing a message. Its parameters hide the form fields of the same names, so callers pass
    ''' them in.
    ''' </summary>
    Private Shared Function TestPath(ByVal path As String, ByVal pathtest As String) As Integer
        Dim temp As Integer = 1
        ' An empty path is reported and rejected before the name is checked.
        If path = "" Then
            MsgBox("No file selected")
            temp = 2
            Return temp
        Else
            Dim Orbiter_file_name = "MultiStarOrbiter.mdb"
            ' CompareMethod.Text makes the check case-insensitive, so "multistarorbiter.MDB"
            ' passes. Only the name is compared; the file itself is not opened here.
            Dim result As Integer = StrComp(pathtest, Orbiter_file_name, CompareMethod.Text)
            If result <> 0 Then
                MsgBox("Not an MultiStarOrbiter file")
                temp = 2
            End If
        End If
        Return temp
    End Function

    ''' <summary>
    ''' Runs a scalar count command and returns it as text. It opens con if it is closed and closes
    ''' it afterwards even if the caller had it open. GetPlanetCount and GetMoonCount below work the
    ''' same way.
    ''' </summary>
    Private Shared Function GetStarCount(ByVal con As OleDbConnection, ByVal cmd As OleDbCommand) As String

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        Dim Rows As Integer
        ' ExecuteScalar returns the first column of the first row, which is Count(*) for the
        ' commands built in this class.
        Rows = cmd.ExecuteScalar
        con.Close()

        Return CStr(Rows)
    End Function

    ''' <summary>
    ''' Same as GetStarCount, used with the Planets count command.
    ''' </summary>
    Private Shared Function GetPlanetCount(ByVal con As OleDbConnection, ByVal cmd As OleDbCommand) As String

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        Dim Rows As Integer
        Rows = cmd.ExecuteScalar
        con.Close()

        Return CStr(Rows)
    End Function

    ''' <summary>
    ''' Same as GetStarCount, used with the Moons count command.
    ''' </summary>
    Private Shared Function GetMoonCount(ByVal con As OleDbConnection, ByVal cmd As OleDbCommand) As String

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        Dim Rows As Integer
        Rows = cmd.ExecuteScalar
        con.Close()

        Return CStr(Rows)
    End Function

    ''' <summary>
    ''' Reruns the full star query into a new DataSet and copies row rownumber into the star text
    ''' boxes. Fill opens and closes con itself when it is closed. rownumber must be below the row
    ''' count, and a DBNull in any column makes CStr throw.
    ''' </summary>
    Private Sub ShowStarData(ByVal sql As String, ByVal rownumber As Integer, ByVal con As OleDbConnection)
        myStarAdapter = New OleDbDataAdapter(sql, con)
        Stards = New DataSet
        myStarAdapter.Fill(Stards, "Stars")

        Star_CoordTextBox.Text = CStr(Stards.Tables("Stars").Rows(rownumber).Item("Star_Coord"))
        System_NameTextBox.Text = CStr(Stards.Tables("Stars").Rows(rownumber).Item("System_Name"))
        Star_NameTextBox.Text = CStr(Stards.Tables("Stars").Rows(rownumber).Item("Star_Name"))
        Stellar_TypeTextBox.Text = CStr(Stards.Tables("Stars").Rows(rownumber).Item("Stellar_Type"))
        Star_TypeTextBox.Text = CStr(Stards.Tables("Stars").Rows(rownumber).Item("Star_Type"))
        RadiusTextBox.Text = CStr(Stards.Tables("Stars").Rows(rownumber).Item("Radius"))
        MassTextBox.Text = CStr(Stards.Tables("Stars").Rows(rownumber).Item("Mass"))
        Star_ColorRTextBox.Text = CStr(Stards.Tables("Stars").Rows(rownumber).Item("Star_ColorR"))
        Star_ColorGTextBox.Text = CStr(Stards.Tables("Stars").Rows(rownumber).Item("Star_ColorG"))
        Star_ColorBTextBox.Text = CStr(Stards.Tables("Stars").Rows(rownumber).Item("Star_ColorB"))
        NbrPlanetsTextBox.Text = CStr(Stards.Tables("Stars").Rows(rownumber).Item("NbrPlanets"))

        ' The planet and moon group boxes are both hidden for a star with no planets, and both
        ' shown otherwise.
        If Val(NbrPlanetsTextBox.Text) = 0 Then
            PlanetsBox.Visible = False
            MoonsBox.Visible = False
        Else
            PlanetsBox.Visible = True
            MoonsBox.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Reloads the star query and returns the straight-line distance between CurLoc and the star at
    ''' rownumber. Both locations are read as six-character strings made of three two-digit fields,
    ''' for X, Y and Z.
    ''' </summary>
    Private Function TestStar(ByVal sql As String, ByVal rownumber As Integer, ByVal con As OleDbConnection) As Double
        myStarAdapter = New OleDbDataAdapter(sql, con)
        Stards = New DataSet
        myStarAdapter.Fill(Stards, "Stars")

        Dim STLoc As String

        ' Any failure while reading the row, including an index past the last row, returns 0.
        ' Callers treat 0 as a stop value.
        Try
            STLoc = CStr(Stards.Tables("Stars").Rows(rownumber).Item("Star_Coord"))
        Catch ex As Exception
            Return 0
        End Try

        ' Mid is 1-based, so fields start at characters 1, 3 and 5. Val turns a missing or
        ' non-numeric field into 0.
        X1_Test = Val(Mid(CurLoc, 1, 2))
        Y1_Test = Val(Mid(CurLoc, 3, 2))
        Z1_Test = Val(Mid(CurLoc, 5, 2))

        X2_Test = Val(Mid(STLoc, 1, 2))
        Y2_Test = Val(Mid(STLoc, 3, 2))
        Z2_Test = Val(Mid(STLoc, 5, 2))

        ' Example: CurLoc "000000" and Star_Coord "030400" give sqrt(9+16+0) = 5.
        Return Sqrt(((X2_Test - X1_Test) ^ 2) + ((Y2_Test - Y1_Test) ^ 2) + ((Z2_Test - Z1_Test) ^ 2))

    End Function

    ''' <summary>
    ''' Blanks the star text boxes, sets the planet count to zero and hides both star navigation
    ''' buttons and their labels.
    ''' </summary>
    Private Sub ClearStars()
        Star_CoordTextBox.Text = ""
        Star_NameTextBox.Text = ""
        Stellar_TypeTextBox.Text = ""
        Star_TypeTextBox.Text = ""
        RadiusTextBox.Text = ""
        MassTextBox.Text = ""
        Star_ColorRTextBox.Text = ""
        Star_ColorGTextBox.Text = ""
        Star_ColorBTextBox.Text = ""

        ' The integer 0 is assigned to Text, so the box reads "0" and later Val checks treat the
        ' star as having no planets.
        NbrPlanetsTextBox.Text = 0
        NextStar.Visible = False
        Label12.Visible = False
        PrevStar.Visible = False
        Label11.Visible = False

    End Sub

    ''' <summary>
    ''' Reruns the planet query into a new DataSet and copies row rownumber into the planet text
    ''' boxes. The same rules apply as in ShowStarData: the index must be in range and no column may
    ''' be DBNull.
    ''' </summary>
    Private Sub ShowPlanetData(ByVal sql As String, ByVal rownumber As Integer, ByVal con As OleDbConnection)
        myPlanetAdapter = New OleDbDataAdapter(sql, con)
        Planetds = New DataSet
        myPlanetAdapter.Fill(Planetds, "Planets")

        Planet_IDXTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("Planet_IDX"))
        ' This overwrites the star coordinate box with the planet row's Star_Coord, which is the
        ' same value for the planets selected by Planetsql.
        Star_CoordTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("Star_Coord"))
        Planet_NameTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("Planet_Name"))
        Planet_TypeTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("Planet_Type"))
        SemiMajorAxisTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("SemiMajorAxis"))
        EccentrictyTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("Eccentricty"))
        InclinationTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("Inclination"))
        LongPeriphelionTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("LongPeriphelion"))
        LongAscNodeTextBox1.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("LongAscNode"))
        MeanLongitudeTextBox1.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("MeanLongitude"))
        SizeTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("Size"))
        MassTextBox1.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("Mass"))
        AlbedoRTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AlbedoR"))
        AlbedoGTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AlbedoG"))
        AlbedoBTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AlbedoB"))
        SidrealRotPeriodTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("SidrealRotPeriod"))
        ObliquityTextBox1.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("Obliquity"))
        LANTextBox1.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("LAN"))
        AtmPressure0TextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmPressure0"))
        AtmDensity0TextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmDensity0"))
        AtmGasConstantTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmGasConstant"))
        AtmGammaTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmGamma"))
        AtmAltLimitTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmAltLimit"))
        AtmHorizonAltTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmHorizonAlt"))
        AtmHazeShiftTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeShift"))
        AtmColor_RTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmColor_R"))
        AtmColor_GTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmColor_G"))
        AtmColor_BTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmColor_B"))
        AtmHazeColor_RTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeColor_R"))
        AtmHazeColor_GTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeColor_G"))
        AtmHazeColor_BTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeColor_B"))
        AtmHazeDensTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeDens"))
        AtmHazeExtentTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("AtmHazeExtent"))
        CloudAltTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("CloudAlt"))
        CloudRotPeriodTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("CloudRotPeriod"))
        CloudShadowDepthTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("CloudShadowDepth"))
        CloudMicrotextureAltLTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("CloudMicrotextureAltL"))
        CloudMicrotextureAltUTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("CloudMicrotextureAltU"))
        NbrMoonsTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("NbrMoons"))
        RingsLTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("RingsL"))
        RingsUTextBox.Text = CStr(Planetds.Tables("Planets").Rows(rownumber).Item("RingsU"))

        ' The moon group box follows the moon count of the planet just shown.
        If Val(NbrMoonsTextBox.Text) = 0 Then
            MoonsBox.Visible = False
        Else
            MoonsBox.Visible = True
        End If

    End Sub

End Class
