' Fills and clears the planet and moon detail fields of the star search dialog, works out an orbit
' zone around a star from its bolometric magnitude, and records which star, planet or moon the
' user picked. The Select buttons write the chosen body into shared fields (System_Out,
' Orbit_Body, DestLoc, ID_Out, ID_Type) and reveal the PrintConf button. That button then opens a
' PrintConf form with the star coordinates. Every select handler first requires a non-empty
' Star_CoordTextBox, so a search must have filled the star fields before anything can be chosen.
' Database reads use an OleDbConnection passed in by the caller, and ShowMoonData and GetHGZ each
' build a new adapter and DataSet on every call.
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.OleDb

Partial Public Class SearchStars_Dialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets every planet field to empty and hides the next and previous planet buttons along with
    ''' their labels, so no stale planet data stays on screen.
    ''' </summary>
    Private Sub ClearPlanets()

        Planet_IDXTextBox.Text = ""
        Planet_NameTextBox.Text = ""
        Planet_TypeTextBox.Text = ""
        SemiMajorAxisTextBox.Text = ""
        EccentrictyTextBox.Text = ""
        InclinationTextBox.Text = ""
        LongPeriphelionTextBox.Text = ""
        LongAscNodeTextBox1.Text = ""
        MeanLongitudeTextBox1.Text = ""
        SizeTextBox.Text = ""
        MassTextBox1.Text = ""
        AlbedoRTextBox.Text = ""
        AlbedoGTextBox.Text = ""
        AlbedoBTextBox.Text = ""
        SidrealRotPeriodTextBox.Text = ""
        ObliquityTextBox1.Text = ""
        LANTextBox1.Text = ""
        AtmPressure0TextBox.Text = ""
        AtmDensity0TextBox.Text = ""
        AtmGasConstantTextBox.Text = ""
        AtmGammaTextBox.Text = ""
        AtmAltLimitTextBox.Text = ""
        AtmHorizonAltTextBox.Text = ""
        AtmHazeShiftTextBox.Text = ""
        AtmColor_RTextBox.Text = ""
        AtmColor_GTextBox.Text = ""
        AtmColor_BTextBox.Text = ""
        AtmHazeColor_RTextBox.Text = ""
        AtmHazeColor_GTextBox.Text = ""
        AtmHazeColor_BTextBox.Text = ""
        AtmHazeDensTextBox.Text = ""
        AtmHazeExtentTextBox.Text = ""
        CloudAltTextBox.Text = ""
        CloudRotPeriodTextBox.Text = ""
        CloudShadowDepthTextBox.Text = ""
        CloudMicrotextureAltLTextBox.Text = ""
        CloudMicrotextureAltUTextBox.Text = ""
        ' Unlike the other fields, the moon count gets the Integer 0, which implicit conversion
        ' turns into the text "0", so the count reads zero rather than blank.
        NbrMoonsTextBox.Text = 0
        RingsLTextBox.Text = ""
        RingsUTextBox.Text = ""
        NextPlan.Visible = False
        Label7.Visible = False
        PrevPlan.Visible = False
        Label8.Visible = False

    End Sub

    ''' <summary>
    ''' Runs sql on con into a new DataSet under the table name "Moons", replacing Moonds and
    ''' myMoonAdapter, then copies each column of the row at rownumber into the matching moon text
    ''' box. rownumber is zero-based; a value at or beyond the row count makes Rows throw on the
    ''' first read, before any box changes.
    ''' </summary>
    Private Sub ShowMoonData(ByVal sql As String, ByVal rownumber As Integer, ByVal con As OleDbConnection)
        myMoonAdapter = New OleDbDataAdapter(sql, con)
        Moonds = New DataSet()
        myMoonAdapter.Fill(Moonds, "Moons")
        Moon_IDXTextBox.Text = Moonds.Tables("Moons").Rows(rownumber)("Moon_IDX")
        Moon_NameTextBox.Text = Moonds.Tables("Moons").Rows(rownumber)("Moon_Name")
        Moon_TypeTextBox.Text = Moonds.Tables("Moons").Rows(rownumber)("Moon_Type")
        SemiMajorAxisTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("SemiMajorAxis")
        EccentrictyTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("Eccentricty")
        InclinationTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("Inclination")
        LongPeriphelionTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("LongPeriphelion")
        LongAscNodeTextBox2.Text = Moonds.Tables("Moons").Rows(rownumber)("LongAscNode")
        MeanLongitudeTextBox2.Text = Moonds.Tables("Moons").Rows(rownumber)("MeanLongitude")
        SizeTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("Size")
        MassTextBox2.Text = Moonds.Tables("Moons").Rows(rownumber)("Mass")
        AlbedoRTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AlbedoR")
        AlbedoGTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AlbedoG")
        AlbedoBTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AlbedoB")
        SidrealRotPeriodTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("SidrealRotPeriod")
        ObliquityTextBox2.Text = Moonds.Tables("Moons").Rows(rownumber)("Obliquity")
        LANTextBox2.Text = Moonds.Tables("Moons").Rows(rownumber)("LAN")
        AtmPressure0TextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmPressure0")
        AtmDensity0TextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmDensity0")
        AtmGasConstantTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmGasConstant")
        AtmGammaTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmGamma")
        AtmAltLimitTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmAltLimit")
        AtmHorizonAltTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmHorizonAlt")
        AtmHazeShiftTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmHazeShift")
        AtmColor_RTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmColor_R")
        AtmColor_GTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmColor_G")
        AtmColor_BTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmColor_B")
        AtmHazeColor_RTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmHazeColor_R")
        AtmHazeColor_GTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmHazeColor_G")
        AtmHazeColor_BTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmHazeColor_B")
        AtmHazeDenTextBox.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmHazeDen")
        AtmHazeExtentTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("AtmHazeExtent")
        CloudAltTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("CloudAlt")
        CloudRotPeriodTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("CloudRotPeriod")
        CloudShadowDepthTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("CloudShadowDepth")
        CloudMicrotextureAltLTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("CloudMicrotextureAltL")
        CloudMicrotextureAltUTextBox1.Text = Moonds.Tables("Moons").Rows(rownumber)("CloudMicrotextureAltU")

    End Sub

    ''' <summary>
    ''' Mirror of ClearPlanets for the moon panel; unlike ClearPlanets, it leaves the moon count
    ''' field untouched.
    ''' </summary>
    Private Sub ClearMoons()

        Moon_IDXTextBox.Text = ""
        Moon_NameTextBox.Text = ""
        Moon_TypeTextBox.Text = ""
        SemiMajorAxisTextBox1.Text = ""
        EccentrictyTextBox1.Text = ""
        InclinationTextBox1.Text = ""
        LongPeriphelionTextBox1.Text = ""
        LongAscNodeTextBox2.Text = ""
        MeanLongitudeTextBox2.Text = ""
        SizeTextBox1.Text = ""
        MassTextBox2.Text = ""
        AlbedoRTextBox1.Text = ""
        AlbedoGTextBox1.Text = ""
        AlbedoBTextBox1.Text = ""
        SidrealRotPeriodTextBox1.Text = ""
        ObliquityTextBox2.Text = ""
        LANTextBox2.Text = ""
        AtmPressure0TextBox1.Text = ""
        AtmDensity0TextBox1.Text = ""
        AtmGasConstantTextBox1.Text = ""
        AtmGammaTextBox1.Text = ""
        AtmAltLimitTextBox1.Text = ""
        AtmHorizonAltTextBox1.Text = ""
        AtmHazeShiftTextBox1.Text = ""
        AtmColor_RTextBox1.Text = ""
        AtmColor_GTextBox1.Text = ""
        AtmColor_BTextBox1.Text = ""
        AtmHazeColor_RTextBox1.Text = ""
        AtmHazeColor_GTextBox1.Text = ""
        AtmHazeColor_BTextBox1.Text = ""
        AtmHazeDenTextBox.Text = ""
        AtmHazeExtentTextBox1.Text = ""
        CloudAltTextBox1.Text = ""
        CloudRotPeriodTextBox1.Text = ""
        CloudShadowDepthTextBox1.Text = ""
        CloudMicrotextureAltLTextBox1.Text = ""
        CloudMicrotextureAltUTextBox1.Text = ""
        NextMoon.Visible = False
        Label10.Visible = False
        PrevMoon.Visible = False
        Label9.Visible = False

    End Sub
    ''' <summary>
    ''' Hides this dialog while the PrintConf form runs modally with the star coordinates,
    ''' OrbiterRootPath and path, then shows the dialog again and disposes the form once ShowDialog
    ''' returns.
    ''' </summary>
    Private Sub PrintConf_Click(sender As Object, e As EventArgs) Handles PrintConf.Click

        Dim PrintSCN As New PrintConf(Star_CoordTextBox.Text, OrbiterRootPath, path)
        Me.Hide()
        PrintSCN.ShowDialog()
        Me.Show()
        PrintSCN.Dispose()

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Setting DialogResult before Close lets the code that called ShowDialog read OK as the
        ' outcome.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        ' Same pattern as OK, reporting Cancel to the caller of ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' Records the star itself as the destination: ID_Out and DestLoc both hold the coordinates and
    ''' ID_Type is "S". The coordinates are also copied into TextBox2, which the planet and moon
    ''' handlers do not update.
    ''' </summary>
    Private Sub SelectSys_Click(sender As Object, e As EventArgs) Handles SelectSys.Click

        If Star_CoordTextBox.Text = "" Then
            MsgBox("Not a valid destination.  Please search for a valid system.")
            Exit Sub
        End If
        ' The PrintConf button is revealed only after a selection with non-empty coordinates; an
        ' empty selection returns above before reaching this line.
        PrintConf.Visible = True
        System_Out = System_NameTextBox.Text
        Orbit_Body = Star_NameTextBox.Text
        DestLoc = Star_CoordTextBox.Text
        ID_Out = Star_CoordTextBox.Text
        ID_Type = "S"
        TextBox2.Text = Star_CoordTextBox.Text

    End Sub

    Private Sub TextBox1_MouseHover(sender As Object, e As EventArgs) Handles TextBox1.MouseHover

        ToolTip1.Show("Enter the Coordinates, the name of the Star (ie: Sol), the Stellar Type (O, B, A, F, G, K, N, etc...), the Star Type (ie: G2V)", Me, MousePosition.X, MousePosition.Y, 8000)

    End Sub

    Private Sub TextBox4_MouseHover(sender As Object, e As EventArgs) Handles TextBox4.MouseHover

        ToolTip2.Show("Range of 1 to 99 inclusive from origin to search, Default of 1", Me, MousePosition.X, MousePosition.Y, 8000)

    End Sub

    ''' <summary>
    ''' Validates the search range when focus leaves TextBox4. Blank text becomes 1, non-numbers and
    ''' values outside 1 to 99 are cleared with focus sent back, and accepted values are rounded to
    ''' a whole number. For example, "0.5" passes IsNumeric but Val gives 0.5 &lt; 1, so it is
    ''' rejected; "99.4" is rejected as over 99; "12.6" is accepted and FormatNumber with 0 decimals
    ''' shows "13".
    ''' </summary>
    Private Sub TextBox4_Exit(sender As Object, e As EventArgs) Handles TextBox4.Leave

        If TextBox4.Text = "" Then
            ' The Integer 1 becomes the text "1", which then passes both checks below.
            TextBox4.Text = 1
        End If
        If Not IsNumeric(TextBox4.Text) Then
            MsgBox("Not a number, please reenter")
            TextBox4.Text = ""
            TextBox4.Focus()
            Exit Sub
        End If
        If Val((TextBox4.Text)) < 1 Or Val(TextBox4.Text) > 99 Then
            MsgBox("Must be a number between 1 and 99 inclusive.")
            TextBox4.Text = ""
            TextBox4.Focus()
            Exit Sub
        End If
        TextBox4.Text = FormatNumber(TextBox4.Text, 0)

    End Sub

    ''' <summary>
    ''' Looks up the bolometric magnitude for the star's Stellar_Type, stores it in the Lstar field
    ''' and derives the inner and outer orbit bounds. Inner_Boundry and Outer_Boundry are scaled by
    ''' Astro_Unit, while the InnerBound, OuterBound and CurPos labels show unscaled values so they
    ''' can be compared with each other directly.
    ''' </summary>
    Private Sub GetHGZ(ByVal con As OleDbConnection)
        Dim ds As DataSet, sql As String, myStar_DataAdapter As OleDbDataAdapter, Abs_Mag As Double
        ds = New DataSet()
        sql = "SELECT * FROM Star_Data WHERE Stellar_Type = ?"
        myStar_DataAdapter = New OleDbDataAdapter(sql, con)
        ' OleDb binds ? parameters by position, so the name "@Stellar_Type" plays no part in
        ' matching; the type text goes in as a parameter instead of being spliced into the SQL
        ' string.
        myStar_DataAdapter.SelectCommand.Parameters.AddWithValue("@Stellar_Type", Stellar_TypeTextBox.Text)
        myStar_DataAdapter.Fill(ds, "Star_Data")
        ' Only the first matching row is used; with no match, Rows(0) throws and the bound fields
        ' below keep their old values.
        Lstar = ds.Tables("Star_Data").Rows(0)("Bolo_Mag")
        ' LSun and Astro_Unit must be set before this runs. If Astro_Unit is 0, the Double
        ' divisions below give Infinity or NaN rather than throwing. Abs_Mag is the luminosity in
        ' suns: Lstar = LSun - 2.5 gives 10 ^ (-2.5 / -2.5) = 10, Lstar = LSun gives 1, so the Sqrt
        ' arguments below are never negative.
        Abs_Mag = Math.Abs(10 ^ ((Lstar - LSun) / -2.5))
        ' Example: with Abs_Mag = 10, the inner bound is Sqrt(10 / 1.1) ≈ 3.015 and the outer is
        ' Sqrt(10 / 0.53) ≈ 4.344. Because 1.1 > 0.53, inner is always at most outer; for the Sun
        ' they are about 0.95 and 1.37.
        Inner_Boundry = Math.Sqrt(Abs_Mag / 1.1) * Astro_Unit
        ' Str puts a leading space before non-negative numbers, so these labels start with a
        ' blank.
        InnerBound.Text = Str(Math.Sqrt(Abs_Mag / 1.1))
        Outer_Boundry = Math.Sqrt(Abs_Mag / 0.53) * Astro_Unit
        OuterBound.Text = Str(Math.Sqrt(Abs_Mag / 0.53))
        ' The planet's semi-major axis divided by Astro_Unit: a value equal to Astro_Unit shows 1,
        ' and empty text gives Val 0, so CurPos shows 0.
        CurPos.Text = Str(Val(SemiMajorAxisTextBox.Text) / Astro_Unit)
    End Sub

    ''' <summary>
    ''' Records the planet on display: Orbit_Body takes the planet name, ID_Out ends up with the
    ''' planet index and ID_Type is "P". Only the star coordinates are checked here; no planet field
    ''' is checked.
    ''' </summary>
    Private Sub SelPlanet_Click(sender As Object, e As EventArgs) Handles SelPlanet.Click

        If Star_CoordTextBox.Text = "" Then
            MsgBox("Not a valid destination.  Please search for a valid system.")
            Exit Sub
        End If
        PrintConf.Visible = True
        System_Out = System_NameTextBox.Text
        Orbit_Body = Planet_NameTextBox.Text
        DestLoc = Star_CoordTextBox.Text
        ID_Out = Star_CoordTextBox.Text
        ' This second assignment replaces the coordinates, so for type "P" ID_Out carries
        ' Planet_IDXTextBox.
        ID_Out = Planet_IDXTextBox.Text
        ID_Type = "P"

    End Sub

    ''' <summary>
    ''' Same steps as SelPlanet for the moon panel, with Orbit_Body taking the moon name and ID_Type
    ''' set to "M".
    ''' </summary>
    Private Sub SelMoon_Click(sender As Object, e As EventArgs) Handles SelMoon.Click

        If Star_CoordTextBox.Text = "" Then
            MsgBox("Not a valid destination.  Please search for a valid system.")
            Exit Sub
        End If
        PrintConf.Visible = True
        System_Out = System_NameTextBox.Text
        Orbit_Body = Moon_NameTextBox.Text
        DestLoc = Star_CoordTextBox.Text
        ID_Out = Star_CoordTextBox.Text
        ' This overwrites the coordinates, so for ID_Type "M" ID_Out holds Moon_IDXTextBox, which
        ' ClearMoons empties.
        ID_Out = Moon_IDXTextBox.Text
        ID_Type = "M"

    End Sub

End Class
