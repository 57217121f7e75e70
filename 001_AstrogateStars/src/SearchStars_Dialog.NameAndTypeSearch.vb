' Runs three searches of the Stars table. Each search keeps the stars whose Star_Name,
' Stellar_Type or Star_Type equals TextBox1 and whose coordinate lies in a box around TextBox3,
' then shows one star together with its first planet and that planet's first moon. Each click
' handler builds the bounds, opens a Jet OLE DB connection to path and counts the matches with
' Starcmd. It then steps CurntStar through Starsql's ordered rows with TestStar until a row's
' value is no more than TextBox4. Starsql, StarCount, CurntStar and the planet and moon queries
' live outside these methods, so they keep their values after the click.
Imports System.Data.OleDb
Imports System.Math
Imports System.IO

Partial Public Class SearchStars_Dialog
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Searches by exact star name. When one row passes the TestStar check, it shows that row, then
    ''' its first planet by semi-major axis, then that planet's first moon.
    ''' </summary>
    Private Sub StarName_Click(sender As Object, e As EventArgs) Handles StarName.Click

        ' A TestPath result of 2 ends the click before any bounds are built or any connection is
        ' opened.
        If TestPath(path, pathtest) = 2 Then Exit Sub

        Dim Searchsql As String
        Dim i As Double
        Dim L As Integer
        Dim LL As Integer
        Dim M As Integer
        Dim MM As Integer
        Dim N As Integer
        Dim NN As Integer

        ' TextBox3 is read as three two-character fields, each widened by TextBox4. For example,
        ' "051298" with range 3 gives L=2..LL=8, M=9..MM=15 and N=95..NN=101, which is then cut to
        ' 99.
        L = Val(Mid(TextBox3.Text, 1, 2)) - Val(TextBox4.Text)
        ' Each bound is clamped to 0..99 because every field is only two digits wide.
        If L < 0 Then L = 0
        LL = Val(Mid(TextBox3.Text, 1, 2)) + Val(TextBox4.Text)
        If LL > 99 Then LL = 99

        M = Val(Mid(TextBox3.Text, 3, 2)) - Val(TextBox4.Text)
        If M < 0 Then M = 0
        MM = Val(Mid(TextBox3.Text, 3, 2)) + Val(TextBox4.Text)
        If MM > 99 Then MM = 99

        N = Val(Mid(TextBox3.Text, 5, 2)) - Val(TextBox4.Text)
        If N < 0 Then N = 0
        NN = Val(Mid(TextBox3.Text, 5, 2)) + Val(TextBox4.Text)
        If NN > 99 Then NN = 99

        con = New OleDbConnection
        ' The path is wrapped in single quotes inside the connection string, and the connection
        ' stays open through all the queries below.
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"
        con.Open()

        Searchsql = "SELECT Count(*) FROM Stars"
        ' Jet's own Val and Mid split Star_Coord the same way TextBox3 was split, so each field is
        ' compared as a number. Replace doubles any apostrophe in the name so it stays inside the
        ' SQL literal.
        Searchsql = Searchsql & " WHERE (((Val(Mid([Stars]![Star_Coord],1,2)))<=" & LL & " And (Val(Mid([Stars]![Star_Coord],1,2)))>=" & L & ") AND ((Val(Mid([Stars]![Star_Coord],3,2)))<=" & MM & " And (Val(Mid([Stars]![Star_Coord],3,2)))>=" & M & ")"
        Searchsql = Searchsql & "  AND ((Val(Mid([Stars]![Star_Coord],5,2)))<=" & NN & " And (Val(Mid([Stars]![Star_Coord],5,2)))>=" & N & ") AND ((Stars.Star_Name)='" & Replace(TextBox1.Text, "'", "''") & "'));"

        ' The match is '=' rather than LIKE, so "*" is handled here instead. It counts and lists
        ' every star, dropping both the name filter and the coordinate box.
        If TextBox1.Text = "*" Then
            Starcmd = New OleDbCommand("SELECT Count(*) FROM Stars", con)
            Starsql = "SELECT * FROM Stars ORDER BY STARS.STAR_COORD"
        Else
            ' The count and the row query share one WHERE clause, so StarCount is the number of
            ' rows that CurntStar can index into Starsql.
            Starcmd = New OleDbCommand(Searchsql, con)
            Starsql = "SELECT * FROM Stars"
            Starsql = Starsql & " WHERE (((Val(Mid([Stars]![Star_Coord],1,2)))<=" & LL & " And (Val(Mid([Stars]![Star_Coord],1,2)))>=" & L & ") AND ((Val(Mid([Stars]![Star_Coord],3,2)))<=" & MM & " And (Val(Mid([Stars]![Star_Coord],3,2)))>=" & M & ")"
            Starsql = Starsql & "  AND ((Val(Mid([Stars]![Star_Coord],5,2)))<=" & NN & " And (Val(Mid([Stars]![Star_Coord],5,2)))>=" & N & ") AND ((Stars.Star_Name)='" & Replace(TextBox1.Text, "'", "''") & "'))"
            Starsql = Starsql & " ORDER BY STARS.STAR_COORD;"
        End If
        ' TextBox5 shows the count with no decimals, for example 1234 as "1,234".
        StarCount = GetStarCount(con, Starcmd)
        TextBox5.Text = FormatNumber(StarCount, 0)

        ' No match clears the star display and closes the connection before leaving.
        If StarCount = 0 Then
            MsgBox("Nothing found for selection")
            ClearStars()
            con.Close()
            Exit Sub
        End If

        If StarCount > 0 Then
            ' CurntStar is a zero-based position in Starsql's rows, which are ordered by
            ' Star_Coord.
            CurntStar = 0

            'test CurntStar for STARLIT value TEST***********************************
            i = TestStar(Starsql, CurntStar, con)
            ' The loop moves past each row whose TestStar value is above the range in TextBox4. It
            ' stops at the first row at or below the range, or when TestStar returns 0 or less.
            While i > Val(TextBox4.Text) And i > 0
                CurntStar = CurntStar + 1
                i = TestStar(Starsql, CurntStar, con)

                ' The arrows follow the position: Next is hidden on the last row and Prev on the
                ' first. For example, with StarCount 5 and CurntStar 4, Prev shows and Next hides.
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
            End While
            '===============================================================================
            If i = 0 Then
                ' This runs when the loop ended on a TestStar value of 0. The connection is closed
                ' here because the later close is skipped.
                MsgBox("Nothing with in the range set was found.")
                con.Close()
                Exit Sub
            End If


            ' The planet and moon steps below read NbrPlanetsTextBox, Star_CoordTextBox,
            ' SemiMajorAxisTextBox, NbrMoonsTextBox and Planet_IDXTextBox only after this call.
            ShowStarData(Starsql, CurntStar, con)

            ' The text is converted to a number for this comparison, so the box needs numeric
            ' text. The Next planet arrow appears only when there is a second planet to move to.
            If NbrPlanetsTextBox.Text > 0 Then
                If NbrPlanetsTextBox.Text > 1 Then
                    NextPlan.Visible = True
                    Label7.Visible = True
                End If
                ' Planets are tied to the star by Star_Coord. Sorting by SemiMajorAxis makes
                ' CurntPlanet 0 the planet with the smallest axis.
                Planetcmd = New OleDbCommand("SELECT Count(*) FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "'", con)
                Planetsql = "SELECT * FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"
                PlanetCount = GetPlanetCount(con, Planetcmd)

                CurntPlanet = 0
                ShowPlanetData(Planetsql, CurntPlanet, con)


                'CHECK FOR P in HUTCHING GOLDILCK ZONE'===============================
                GetHGZ(con)
                ' Both bounds are inclusive and are compared after GetHGZ(con) has run. For
                ' example, an axis of 1.0 with bounds 0.95 and 1.4 shows the message.
                If Val(SemiMajorAxisTextBox.Text) >= Inner_Boundry And Val(SemiMajorAxisTextBox.Text) <= Outer_Boundry Then
                    MsgBox("Planet within HGZ.")
                End If


                ' Moons are looked up only for the planet now shown, using the Planet_IDX value on
                ' screen.
                If NbrMoonsTextBox.Text > 0 Then
                    If NbrMoonsTextBox.Text > 1 Then
                        NextMoon.Visible = True
                        Label10.Visible = True
                    End If
                    Mooncmd = New OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'", con)
                    Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"
                    MoonCount = GetMoonCount(con, Mooncmd)

                    ' CurntMoon 0 is the moon with the smallest semi-major axis, because of the
                    ' ORDER BY.
                    CurntMoon = 0
                    ShowMoonData(Moonsql, CurntMoon, con)
                End If

            End If
        End If


        ' The connection is closed once all three levels have been read.
        con.Close()

        ' After a search that shows a star, the Next arrow is shown while a later star matched.
        If CurntStar < StarCount - 1 Then
            ' This check is needed because the loop body never runs when the first row already
            ' passes TestStar, so its visibility rules would not have been applied.
            NextStar.Visible = True
            Label12.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This is the same flow as the name search, except that TextBox1 is matched against the
    ''' Stellar_Type column.
    ''' </summary>
    Private Sub StellarType_Click(sender As Object, e As EventArgs) Handles StellarType.Click
        ' A TestPath result of 2 ends the click before anything is computed or opened.
        If TestPath(path, pathtest) = 2 Then Exit Sub

        Dim Searchsql As String
        Dim i As Double
        Dim L As Integer
        Dim LL As Integer
        Dim M As Integer
        Dim MM As Integer
        Dim N As Integer
        Dim NN As Integer

        ' The coordinate box is built the same way: each two-character field of TextBox3 is
        ' widened by TextBox4 and clamped to 0..99.
        L = Val(Mid(TextBox3.Text, 1, 2)) - Val(TextBox4.Text)
        If L < 0 Then L = 0
        LL = Val(Mid(TextBox3.Text, 1, 2)) + Val(TextBox4.Text)
        If LL > 99 Then LL = 99

        M = Val(Mid(TextBox3.Text, 3, 2)) - Val(TextBox4.Text)
        If M < 0 Then M = 0
        MM = Val(Mid(TextBox3.Text, 3, 2)) + Val(TextBox4.Text)
        If MM > 99 Then MM = 99

        N = Val(Mid(TextBox3.Text, 5, 2)) - Val(TextBox4.Text)
        If N < 0 Then N = 0
        NN = Val(Mid(TextBox3.Text, 5, 2)) + Val(TextBox4.Text)
        If NN > 99 Then NN = 99

        con = New OleDbConnection
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"
        con.Open()

        Searchsql = "SELECT Count(*) FROM Stars"
        Searchsql = Searchsql & " WHERE (((Val(Mid([Stars]![Star_Coord],1,2)))<=" & LL & " And (Val(Mid([Stars]![Star_Coord],1,2)))>=" & L & ") AND ((Val(Mid([Stars]![Star_Coord],3,2)))<=" & MM & " And (Val(Mid([Stars]![Star_Coord],3,2)))>=" & M & ")"
        ' Only the last condition differs from the name search, because it tests Stellar_Type.
        ' Apostrophes are doubled for the literal.
        Searchsql = Searchsql & "  AND ((Val(Mid([Stars]![Star_Coord],5,2)))<=" & NN & " And (Val(Mid([Stars]![Star_Coord],5,2)))>=" & N & ") AND ((Stars.Stellar_Type)='" & Replace(TextBox1.Text, "'", "''") & "'));"

        ' With "*", the type filter and the coordinate box are both dropped, and every star is
        ' counted and listed.
        If TextBox1.Text = "*" Then
            Starcmd = New OleDbCommand("SELECT Count(*) FROM Stars", con)
            Starsql = "SELECT * FROM Stars ORDER BY STARS.STAR_COORD"
        Else
            Starcmd = New OleDbCommand(Searchsql, con)
            Starsql = "SELECT * FROM Stars"
            Starsql = Starsql & " WHERE (((Val(Mid([Stars]![Star_Coord],1,2)))<=" & LL & " And (Val(Mid([Stars]![Star_Coord],1,2)))>=" & L & ") AND ((Val(Mid([Stars]![Star_Coord],3,2)))<=" & MM & " And (Val(Mid([Stars]![Star_Coord],3,2)))>=" & M & ")"
            Starsql = Starsql & "  AND ((Val(Mid([Stars]![Star_Coord],5,2)))<=" & NN & " And (Val(Mid([Stars]![Star_Coord],5,2)))>=" & N & ") AND ((Stars.Stellar_Type)='" & Replace(TextBox1.Text, "'", "''") & "'))"
            Starsql = Starsql & " ORDER BY STARS.STAR_COORD;"
        End If
        ' StarCount sets the upper limit that the arrow checks in the loop use.
        StarCount = GetStarCount(con, Starcmd)
        TextBox5.Text = FormatNumber(StarCount, 0)

        If StarCount = 0 Then
            MsgBox("Nothing found for selection")
            ClearStars()
            con.Close()
            Exit Sub
        End If

        If StarCount > 0 Then
            ' The scan starts again from the first ordered row on every click.
            CurntStar = 0

            'test CurntStar for STARLIT value TEST***********************************
            i = TestStar(Starsql, CurntStar, con)
            ' The stopping rule is the same: skip rows whose TestStar value is above TextBox4, and
            ' stop at one within the range or at a value of 0 or less.
            While i > Val(TextBox4.Text) And i > 0
                CurntStar = CurntStar + 1
                i = TestStar(Starsql, CurntStar, con)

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

            End While
            '===============================================================================
            If i = 0 Then
                ' The connection is closed here because the close at the end is skipped.
                MsgBox("Nothing with in the range set was found.")
                con.Close()
                Exit Sub
            End If


            ' The star is shown first because the planet queries below are keyed on the Star_Coord
            ' it displays.
            ShowStarData(Starsql, CurntStar, con)

            If NbrPlanetsTextBox.Text > 0 Then
                If NbrPlanetsTextBox.Text > 1 Then
                    NextPlan.Visible = True
                    Label7.Visible = True
                End If
                Planetcmd = New OleDbCommand("SELECT Count(*) FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "'", con)
                Planetsql = "SELECT * FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"
                PlanetCount = GetPlanetCount(con, Planetcmd)

                CurntPlanet = 0
                ShowPlanetData(Planetsql, CurntPlanet, con)

                'CHECK FOR P in HUTCHING GOLDILCK ZONE'===============================
                GetHGZ(con)
                ' The HGZ test uses the first planet only, with both bounds inclusive.
                If Val(SemiMajorAxisTextBox.Text) >= Inner_Boundry And Val(SemiMajorAxisTextBox.Text) <= Outer_Boundry Then
                    MsgBox("Planet within HGZ.")
                End If


                If NbrMoonsTextBox.Text > 0 Then
                    If NbrMoonsTextBox.Text > 1 Then
                        NextMoon.Visible = True
                        Label10.Visible = True
                    End If
                    ' The moon queries are keyed on the shown planet's Planet_IDX, with quotes
                    ' doubled.
                    Mooncmd = New OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'", con)
                    Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"
                    MoonCount = GetMoonCount(con, Mooncmd)

                    CurntMoon = 0
                    ShowMoonData(Moonsql, CurntMoon, con)
                End If

            End If
        End If

        ' The connection is closed after the star, planet and moon are all shown.
        con.Close()

        ' The Next arrow shows here even when the loop never ran, because more matching stars
        ' remain after CurntStar.
        If CurntStar < StarCount - 1 Then
            NextStar.Visible = True
            Label12.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This search matches the Star_Type column. It also shows the TestStar value of the chosen row
    ''' and resets all four star arrows after the connection closes.
    ''' </summary>
    Private Sub StarType_Click(sender As Object, e As EventArgs) Handles StarType.Click
        Dim Searchsql As String
        Dim i As Double

        ' This check runs before any bounds or connection exist, so an early exit leaves nothing
        ' open.
        If TestPath(path, pathtest) = 2 Then Exit Sub

        Dim L As Integer
        Dim LL As Integer
        Dim M As Integer
        Dim MM As Integer
        Dim N As Integer
        Dim NN As Integer

        ' As in the other searches, each two-character field of TextBox3 becomes a range of plus
        ' or minus TextBox4, clamped to 0..99.
        L = Val(Mid(TextBox3.Text, 1, 2)) - Val(TextBox4.Text)
        If L < 0 Then L = 0
        LL = Val(Mid(TextBox3.Text, 1, 2)) + Val(TextBox4.Text)
        If LL > 99 Then LL = 99

        M = Val(Mid(TextBox3.Text, 3, 2)) - Val(TextBox4.Text)
        If M < 0 Then M = 0
        MM = Val(Mid(TextBox3.Text, 3, 2)) + Val(TextBox4.Text)
        If MM > 99 Then MM = 99

        N = Val(Mid(TextBox3.Text, 5, 2)) - Val(TextBox4.Text)
        If N < 0 Then N = 0
        NN = Val(Mid(TextBox3.Text, 5, 2)) + Val(TextBox4.Text)
        If NN > 99 Then NN = 99

        con = New OleDbConnection
        con.ConnectionString = "Provider=Microsoft.jet.oledb.4.0;data source='" & path & "'"
        con.Open()

        Searchsql = "SELECT Count(*) FROM Stars"
        Searchsql = Searchsql & " WHERE (((Val(Mid([Stars]![Star_Coord],1,2)))<=" & LL & " And (Val(Mid([Stars]![Star_Coord],1,2)))>=" & L & ") AND ((Val(Mid([Stars]![Star_Coord],3,2)))<=" & MM & " And (Val(Mid([Stars]![Star_Coord],3,2)))>=" & M & ")"
        ' Star_Type is the only column that differs from the other two searches' queries.
        Searchsql = Searchsql & "  AND ((Val(Mid([Stars]![Star_Coord],5,2)))<=" & NN & " And (Val(Mid([Stars]![Star_Coord],5,2)))>=" & N & ") AND ((Stars.Star_Type)='" & Replace(TextBox1.Text, "'", "''") & "'));"

        ' "*" lists every star by coordinate, and the coordinate box is not applied.
        If TextBox1.Text = "*" Then
            Starcmd = New OleDbCommand("SELECT Count(*) FROM Stars", con)
            Starsql = "SELECT * FROM Stars ORDER BY STARS.STAR_COORD"
        Else

            Starcmd = New OleDbCommand(Searchsql, con)
            Starsql = "SELECT * FROM Stars"
            Starsql = Starsql & " WHERE (((Val(Mid([Stars]![Star_Coord],1,2)))<=" & LL & " And (Val(Mid([Stars]![Star_Coord],1,2)))>=" & L & ") AND ((Val(Mid([Stars]![Star_Coord],3,2)))<=" & MM & " And (Val(Mid([Stars]![Star_Coord],3,2)))>=" & M & ")"
            Starsql = Starsql & "  AND ((Val(Mid([Stars]![Star_Coord],5,2)))<=" & NN & " And (Val(Mid([Stars]![Star_Coord],5,2)))>=" & N & ") AND ((Stars.Star_Type)='" & Replace(TextBox1.Text, "'", "''") & "'))"
            Starsql = Starsql & " ORDER BY STARS.STAR_COORD;"
        End If

        ' The count must come from the same WHERE clause as Starsql so that CurntStar stays within
        ' the rows it can index.
        StarCount = GetStarCount(con, Starcmd)

        TextBox5.Text = FormatNumber(StarCount, 0)

        If StarCount = 0 Then
            MsgBox("Nothing found for selection")
            ClearStars()
            con.Close()
            Exit Sub
        End If

        If StarCount > 0 Then
            CurntStar = 0

            'test CurntStar for STARLIT value TEST***********************************
            i = TestStar(Starsql, CurntStar, con)
            ' The loop leaves i holding the value of the row it stopped on, and that value is
            ' shown in TextBox6 below.
            While i > Val(TextBox4.Text) And i > 0
                CurntStar = CurntStar + 1
                i = TestStar(Starsql, CurntStar, con)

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

            End While
            '===============================================================================
            If i = 0 Then
                ' This branch also closes the connection itself, because the end of the method is
                ' not reached.
                MsgBox("Nothing with in the range set was found.")
                con.Close()
                Exit Sub
            End If

            ' The value is shown with three decimals, for example 2.5 as "2.500".
            TextBox6.Text = FormatNumber(i, 3)
            ShowStarData(Starsql, CurntStar, con)

            ' The text is converted to a number here, and the Next planet arrow needs at least two
            ' planets.
            If NbrPlanetsTextBox.Text > 0 Then
                If NbrPlanetsTextBox.Text > 1 Then
                    NextPlan.Visible = True
                    Label7.Visible = True
                End If
                ' The planet rows are tied to the star by Star_Coord and sorted by SemiMajorAxis,
                ' so position 0 has the smallest axis.
                Planetcmd = New OleDbCommand("SELECT Count(*) FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "'", con)
                Planetsql = "SELECT * FROM Planets WHERE Star_Coord = '" & Replace(Star_CoordTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"
                PlanetCount = GetPlanetCount(con, Planetcmd)
                CurntPlanet = 0

                ShowPlanetData(Planetsql, CurntPlanet, con)

                'CHECK FOR P in HUTCHING GOLDILCK ZONE'===============================
                GetHGZ(con)
                ' The planet's axis is compared with the bounds set after GetHGZ(con) runs, and
                ' both ends count as inside.
                If Val(SemiMajorAxisTextBox.Text) >= Inner_Boundry And Val(SemiMajorAxisTextBox.Text) <= Outer_Boundry Then
                    MsgBox("Planet within HGZ.")
                End If


                ' Moons are read only for the first planet, keyed on its Planet_IDX.
                If NbrMoonsTextBox.Text > 0 Then
                    If NbrMoonsTextBox.Text > 1 Then
                        NextMoon.Visible = True
                        Label10.Visible = True

                    End If
                    Mooncmd = New OleDbCommand("SELECT Count(*) FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "'", con)
                    Moonsql = "SELECT * FROM Moons WHERE Planet_IDX = '" & Replace(Planet_IDXTextBox.Text, "'", "''") & "' ORDER BY SemiMajorAxis"

                    MoonCount = GetMoonCount(con, Mooncmd)

                    CurntMoon = 0
                    ShowMoonData(Moonsql, CurntMoon, con)
                End If
            End If
        End If
        ' All reads are done, so the connection can be closed before the arrows are set.
        con.Close()

        ' All four arrows are recomputed from the final position. With StarCount 1 and CurntStar
        ' 0, the last two checks hide both Next and Prev.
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

End Class
