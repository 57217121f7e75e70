''' <summary>
''' Dialog that plots a jump between two points on a 3D grid and moves the current point toward the
''' destination one step at a time. The caller sets CurCoord and DestCoord before showing the form.
''' Each is six characters holding X, Y and Z as two-character fields. Load splits them into the
''' text boxes, and OK packs the boxes back into the same fields. CalcAng turns the two points into
''' a distance, two course angles, turn advice and a next point one range step along the way. JumpSw
''' then moves the start to that point, or straight to the destination when it is within range, and
''' the Leave handlers keep every box numeric and within limits.
''' </summary>
Public Class Astrogate_Dialog
    Private ToRadians As Double = Math.PI / 180
    ''' <summary>
    ''' Multiplier from radians to degrees, applied to every Atan and Atan2 result that sets a
    ''' course below.
    ''' </summary>
    Private ToDegrees As Double = 180 / Math.PI
    ''' <summary>
    ''' Absolute per-axis differences between the two points. The Integer type rounds the Double
    ''' difference, and the course branches divide these values to form their Atan ratios.
    ''' </summary>
    Private Length_X As Integer
    Private Length_Z As Integer
    Private Length_Y As Integer
    ''' <summary>
    ''' Courses in degrees, from 0 up to under 360, recomputed on each CalcAng click and shown in
    ''' XY_Course_Out and XZ_Course_Out.
    ''' </summary>
    Private XY_Course As Double
    Private XZ_Course As Double
    Private XY_Opp_Course As Double
    Private XZ_Opp_Course As Double
    ''' <summary>
    ''' Six-character packed coordinates, two characters per axis in X, Y, Z order. Load reads them
    ''' and only OK writes them, so after Cancel they are as the caller set them.
    ''' </summary>
    Private Cur_Coords As String
    Private Dest_Coords As String


    ''' <summary>
    ''' Must be set before the form loads, because Load reads it. After an OK result it holds the
    ''' start point as OK packed it.
    ''' </summary>
    Property CurCoord() As String
        Get
            Return Cur_Coords
        End Get
        Set(ByVal value As String)
            Cur_Coords = value
        End Set
    End Property
    ''' <summary>
    ''' Same packing for the destination. Each two-character field fits the 0 to 99 range that the
    ''' X2, Y2 and Z2 boxes enforce.
    ''' </summary>
    Property DestCoord() As String
        Get
            Return Dest_Coords
        End Get
        Set(ByVal value As String)
            Dest_Coords = value
        End Set
    End Property

    ''' <summary>
    ''' Works from the text boxes alone. It fills blanks with defaults, derives the distance and
    ''' both courses, and compares the courses with the current headings to advise turns. It then
    ''' projects one range step along the course and clamps each axis at the destination. Results go
    ''' to the output boxes, and JumpSw is shown so the step can be applied.
    ''' </summary>
    Private Sub CalcAng_Click(sender As System.Object, e As System.EventArgs) Handles CalcAng.Click
        ' Compares the raw text before blanks are defaulted, so a blank box and a 0 count as
        ' different and the calculation goes on.
        If X1_In.Text = X2_In.Text And Y1_In.Text = Y2_In.Text And Z1_In.Text = Z2_In.Text Then
            MsgBox("Already there, no jump needed")
            Exit Sub
        End If
        Dim RadAzBase As Double
        Dim RadElevBase As Double
        Dim xBase As Double
        Dim yBase As Double
        Dim zBase As Double
        JumpSw.Visible = True
        ' Blanks become 0 here so the CDbl conversions below never meet empty text. Headings
        ' default to 0.000 and the range to one unit.
        If X1_In.Text = "" Then X1_In.Text = 0
        If Y1_In.Text = "" Then Y1_In.Text = 0
        If Z1_In.Text = "" Then Z1_In.Text = 0
        If X2_In.Text = "" Then X2_In.Text = 0
        If Y2_In.Text = "" Then Y2_In.Text = 0
        If Z2_In.Text = "" Then Z2_In.Text = 0
        If XY_Hdg.Text = "" Then XY_Hdg.Text = FormatNumber(0, 3)
        If XZ_Hdg.Text = "" Then XZ_Hdg.Text = FormatNumber(0, 3)
        If Range_In.Text = "" Then Range_In.Text = "1"

        XY_Course = 0
        XZ_Course = 0

        Length_X = Math.Abs(CDbl(X2_In.Text) - CDbl(X1_In.Text))
        Length_Y = Math.Abs(CDbl(Y2_In.Text) - CDbl(Y1_In.Text))
        Length_Z = Math.Abs(CDbl(Z2_In.Text) - CDbl(Z1_In.Text))

        ' Straight-line distance. For example, from (0,0,0) to (3,4,0) the differences 3, 4 and 0
        ' give 5.
        Dim Length_3d As Double = Math.Sqrt((CDbl(X2_In.Text) - CDbl(X1_In.Text)) ^ 2 + (CDbl(Y2_In.Text) - CDbl(Y1_In.Text)) ^ 2 + (CDbl(Z2_In.Text) - CDbl(Z1_In.Text)) ^ 2)

        ' XY course is measured from +Y: +Y is 0, +X is 90, -Y is 180 and -X is 270. These Ifs are
        ' not exclusive, so a later match overwrites XY_Course. RadAzBase keeps the value from the
        ' last branch that set it, or 0 if none did; for a move along one axis it is the angle from
        ' X that the Next offset below needs. Atan2 gives 0, not NaN, when X and Y do not change.
        If Val(X2_In.Text) >= Val(X1_In.Text) And Val(Y2_In.Text) >= Val(Y1_In.Text) Then
            ' Example: a move of +3 in X and +4 in Y gives Atan2(3, 4) = 0.6435 rad, so XY_Course
            ' is 36.870, turned from +Y toward +X.
            RadAzBase = Math.Atan2(Length_X, Length_Y)
            XY_Course = RadAzBase * ToDegrees

            Dim Length_XY As Double = Length_Y / (Math.Acos(RadAzBase))
        End If
        If Val(X2_In.Text) > Val(X1_In.Text) And Val(Y2_In.Text) = Val(Y1_In.Text) Then
            XY_Course = 90
            RadAzBase = 0

            Dim Length_XY As Double = Length_X
        End If
        If Val(X2_In.Text) > Val(X1_In.Text) And Val(Y2_In.Text) < Val(Y1_In.Text) Then
            ' Example: +4 in X and -4 in Y gives 45 + 90 = 135.
            RadAzBase = Math.Atan(Length_Y / Length_X)
            XY_Course = RadAzBase * ToDegrees + 90

            Dim Length_XY As Double = Length_X / (Math.Acos(RadAzBase))
        End If
        If Val(X2_In.Text) = Val(X1_In.Text) And Val(Y2_In.Text) < Val(Y1_In.Text) Then
            XY_Course = 180
            RadAzBase = Math.PI / 2

            Dim Length_XY As Double = Length_Y
        End If
        If Val(X2_In.Text) < Val(X1_In.Text) And Val(Y2_In.Text) < Val(Y1_In.Text) Then
            ' Example: -4 in X and -4 in Y gives 45 + 180 = 225.
            RadAzBase = Math.Atan((Length_X) / Length_Y)
            XY_Course = RadAzBase * ToDegrees + 180

            Dim Length_XY As Double = Length_Y / (Math.Acos(RadAzBase))
        End If
        ' RadAzBase is not set here, and no earlier branch matches a falling X, so it stays 0, the
        ' angle of the X axis itself.
        If Val(X2_In.Text) < Val(X1_In.Text) And Val(Y2_In.Text) = Val(Y1_In.Text) Then
            XY_Course = 270

            Dim Length_XY As Double = Length_X
        End If
        If Val(X2_In.Text) < Val(X1_In.Text) And Val(Y2_In.Text) > Val(Y1_In.Text) Then
            ' Example: -4 in X and +4 in Y gives 45 + 270 = 315.
            RadAzBase = Math.Atan((Length_Y) / Length_X)
            XY_Course = RadAzBase * ToDegrees + 270

            Dim Length_XY As Double = Length_X / (Math.Acos(RadAzBase))
        End If
        ' Overrides the first branch, which also matches this case, and points RadAzBase along the
        ' Y axis.
        If Val(X2_In.Text) = Val(X1_In.Text) And Val(Y2_In.Text) > Val(Y1_In.Text) Then
            XY_Course = 0
            RadAzBase = Math.PI / 2

            Dim Length_XY As Double = Length_Y
        End If

        ' XZ course is measured from +X: +X is 0, -Z is 90, -X is 180 and +Z is 270. As with XY,
        ' later matching branches overwrite earlier ones. RadElevBase, the angle from Z, stays 0
        ' when no branch sets it.
        If Val(X2_In.Text) >= Val(X1_In.Text) And Val(Z2_In.Text) >= Val(Z1_In.Text) Then
            ' Example: +3 in X and +3 in Z gives 45 + 270 = 315. A move along Y alone matches only
            ' this branch, where Atan2(0, 0) is 0, so XZ_Course ends at 270.
            RadElevBase = Math.Atan2(Length_X, Length_Z)
            XZ_Course = RadElevBase * ToDegrees + 270

            Dim Length_XZ As Double = Length_Z / (Math.Acos(RadElevBase))
        End If
        ' Overrides the 360 that the first branch gives for a pure +X move. RadElevBase keeps the
        ' pi/2 that the first branch set.
        If Val(X2_In.Text) > Val(X1_In.Text) And Val(Z2_In.Text) = Val(Z1_In.Text) Then
            XZ_Course = 0

            Dim Length_XZ As Double = Length_X
        End If
        If Val(X2_In.Text) > Val(X1_In.Text) And Val(Z2_In.Text) < Val(Z1_In.Text) Then
            ' Example: +4 in X and -4 in Z gives 45.
            RadElevBase = Math.Atan((Length_Z) / Length_X)
            XZ_Course = RadElevBase * ToDegrees

            Dim Length_XZ As Double = Length_X / (Math.Acos(RadElevBase))
        End If
        If Val(X2_In.Text) = Val(X1_In.Text) And Val(Z2_In.Text) < Val(Z1_In.Text) Then
            XZ_Course = 90

            Dim Length_XZ As Double = Length_Z
        End If
        If Val(X2_In.Text) < Val(X1_In.Text) And Val(Z2_In.Text) < Val(Z1_In.Text) Then
            ' Example: -4 in X and -4 in Z gives 45 + 90 = 135.
            RadElevBase = Math.Atan((Length_X) / Length_Z)
            XZ_Course = RadElevBase * ToDegrees + 90

            Dim Length_XZ As Double = Length_Z / (Math.Acos(RadElevBase))
        End If
        If Val(X2_In.Text) < Val(X1_In.Text) And Val(Z2_In.Text) = Val(Z1_In.Text) Then
            XZ_Course = 180
            RadElevBase = Math.PI / 2

            Dim Length_XZ As Double = Length_X
        End If
        If Val(X2_In.Text) < Val(X1_In.Text) And Val(Z2_In.Text) > Val(Z1_In.Text) Then
            ' Example: -4 in X and +4 in Z gives 45 + 180 = 225.
            RadElevBase = Math.Atan((Length_Z) / Length_X)
            XZ_Course = RadElevBase * ToDegrees + 180

            Dim Length_XZ As Double = Length_X / (Math.Acos(RadElevBase))
        End If
        If Val(X2_In.Text) = Val(X1_In.Text) And Val(Z2_In.Text) > Val(Z1_In.Text) Then
            XZ_Course = 270

            Dim Length_XZ As Double = Length_Z
        End If
        ' A move along Y alone lies wholly in the XY plane.
        If Length_X = 0 And Length_Z = 0 Then RadElevBase = Math.PI / 2

        Tot_Dist.Text = FormatNumber(Length_3d, 3)
        XY_Course_Out.Text = FormatNumber(XY_Course, 3)
        XZ_Course_Out.Text = FormatNumber(XZ_Course, 3)

        Dim Tmp As Double
        Dim Locreq As Double


        ' Val reads the heading boxes, so text it cannot parse counts as 0.
        Dim XY_Heading As Double = Val(XY_Hdg.Text)
        XY_Opp_Course = XY_Course + 180
        If XY_Opp_Course >= 360 Then XY_Opp_Course = XY_Opp_Course - 360
        Dim XZ_Heading As Double = Val(XZ_Hdg.Text)
        XZ_Opp_Course = XZ_Course + 180
        If XZ_Opp_Course >= 360 Then XZ_Opp_Course = XZ_Opp_Course - 360

        ' Picks the shorter turn from heading to course: the raw difference if it is under 180,
        ' otherwise its complement in the other direction. Example: heading 350 and course 10
        ' differ by 340, so the advice is 20 CW.
        If XY_Heading > XY_Course Then
            Tmp = XY_Heading - XY_Course
            If Tmp < 180 Then
                X_Rot.Text = FormatNumber(Tmp, 3) & " CCW"
            Else
                X_Rot.Text = FormatNumber(360 - Tmp, 3) & "  Cw"
            End If
        ElseIf XY_Heading < XY_Course Then
            Tmp = XY_Course - XY_Heading
            If Tmp < 180 Then
                X_Rot.Text = FormatNumber(Tmp, 3) & "  CW"
            Else
                X_Rot.Text = FormatNumber(360 - Tmp, 3) & " CCW"
            End If
        Else
            X_Rot.Text = "No change needed."
        End If


        ' Same shortest-turn rule in the XZ plane. Example: heading 90 and course 45 give 45 Up,
        ' while heading 10 and course 300 differ by 290 and give 70 Up.
        If XZ_Heading > XZ_Course Then
            Tmp = XZ_Heading - XZ_Course
            If Tmp < 180 Then
                Z_Rot.Text = FormatNumber(Tmp, 3) & "  Up"
            Else
                Z_Rot.Text = FormatNumber(360 - Tmp, 3) & "  Dn"
            End If

        ElseIf XZ_Heading < XZ_Course Then
            Tmp = XZ_Course - XZ_Heading
            If Tmp < 180 Then
                Z_Rot.Text = FormatNumber(Tmp, 3) & "  Dn"
            Else
                Z_Rot.Text = FormatNumber(360 - Tmp, 3) & "  Up"
            End If
        Else
            Z_Rot.Text = "No change needed."
        End If

        ' Splits the range step into per-axis magnitudes, treating RadElevBase as the angle from Z
        ' and RadAzBase as the angle from X. Every branch leaves both angles between 0 and pi/2,
        ' so the three parts are never negative, and the direction comes from the comparisons
        ' below. Example: a pure +X move from 0 to 10 with range 6 ends with RadAzBase 0 and
        ' RadElevBase pi/2, giving the next point (6, 0, 0).
        Locreq = Val(Range_In.Text)
        xBase = Locreq * (Math.Cos(RadAzBase) * Math.Sin(RadElevBase))
        yBase = Locreq * (Math.Sin(RadAzBase) * Math.Sin(RadElevBase))
        zBase = Locreq * (Math.Cos(RadElevBase))
        Next_Z.Text = FormatNumber(zBase + Val(Z1_In.Text), 0)

        ' Each axis steps from the start toward the destination by its magnitude and stops at the
        ' destination if the step would pass it. Example: X from 0 to 4 with xBase 6 would
        ' overshoot, so Next_X takes the X2 text, 4.
        If Val(X2_In.Text) >= Val(X1_In.Text) Then
            If Val(X1_In.Text) + xBase <= Val(X2_In.Text) Then
                Next_X.Text = FormatNumber(xBase + Val(X1_In.Text), 0)
            Else
                Next_X.Text = X2_In.Text
            End If
        Else
            If Val(X1_In.Text) - xBase >= Val(X2_In.Text) Then
                Next_X.Text = FormatNumber(Val(X1_In.Text) - xBase, 0)
            Else
                Next_X.Text = X2_In.Text
            End If
        End If

        ' Same step-and-clamp rule for Y.
        If (Val(Y2_In.Text) >= Val(Y1_In.Text)) Then
            If Val(Y1_In.Text) + yBase <= Val(Y2_In.Text) Then
                Next_Y.Text = FormatNumber((yBase + Val(Y1_In.Text)), 0)
            Else
                Next_Y.Text = Y2_In.Text
            End If
        Else
            If Val(Y1_In.Text) - yBase >= Val(Y2_In.Text) Then
                Next_Y.Text = FormatNumber((Val(Y1_In.Text) - yBase), 0)
            Else
                Next_Y.Text = Y2_In.Text
            End If
        End If

        ' Same step-and-clamp rule for Z; this result is what Next_Z finally shows.
        If Val(Z2_In.Text) >= Val(Z1_In.Text) Then
            If Val(Z1_In.Text) + zBase <= Val(Z2_In.Text) Then
                Next_Z.Text = FormatNumber(zBase + Val(Z1_In.Text), 0)
            Else
                Next_Z.Text = Z2_In.Text
            End If
        Else
            If Val(Z1_In.Text) - zBase >= Val(Z2_In.Text) Then
                Next_Z.Text = FormatNumber((Val(Z1_In.Text) - zBase), 0)
            Else
                Next_Z.Text = Z2_In.Text
            End If
        End If

    End Sub


    ''' <summary>
    ''' Rounds any numeric start value to a whole number and turns a blank into 0. Any other text
    ''' clears the box and takes focus back so the entry must be redone. Example: 12.6 becomes 13.
    ''' </summary>
    Private Sub X1_In_Exit(sender As System.Object, e As System.EventArgs) Handles X1_In.Leave
        If IsNumeric(X1_In.Text) Then
            X1_In.Text = FormatNumber(Val(X1_In.Text), 0)
        ElseIf X1_In.Text = "" Then
            X1_In.Text = FormatNumber(0, 0)
        Else
            MsgBox("X1 point value is not a number, please reenter.")
            X1_In.Text = ""
            X1_In.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same rule as X1_In_Exit, for the Y start.
    ''' </summary>
    Private Sub Y1_In_Exit(sender As System.Object, e As System.EventArgs) Handles Y1_In.Leave
        If IsNumeric(Y1_In.Text) Then
            Y1_In.Text = FormatNumber(Val(Y1_In.Text), 0)
        ElseIf Y1_In.Text = "" Then
            Y1_In.Text = FormatNumber(0, 0)
        Else
            MsgBox("Y1 point value is not a number, please reenter.")
            Y1_In.Text = ""
            Y1_In.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same rule as X1_In_Exit, for the Z start.
    ''' </summary>
    Private Sub Z1_In_Exit(sender As System.Object, e As System.EventArgs) Handles Z1_In.Leave
        If IsNumeric(Z1_In.Text) Then
            Z1_In.Text = FormatNumber(Val(Z1_In.Text), 0)
        ElseIf Z1_In.Text = "" Then
            Z1_In.Text = FormatNumber(0, 0)
        Else
            MsgBox("Z1 point value is not a number, please reenter.")
            Z1_In.Text = ""
            Z1_In.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Destination values must be 0 to 99 so each fits the two-character field that OK packs. The
    ''' check runs on the typed value before rounding, so 99.4 passes and shows as 99.
    ''' </summary>
    Private Sub X2_In_Exit(sender As System.Object, e As System.EventArgs) Handles X2_In.Leave
        If IsNumeric(X2_In.Text) Then
            If (Val(X2_In.Text) < 0 Or Val(X2_In.Text) > 99) Then
                MsgBox("A number between 0 and 99 inclusive is needed.")
                X2_In.Text = ""
                X2_In.Focus()
            Else
                X2_In.Text = FormatNumber(Val(X2_In.Text), 0)
            End If
        ElseIf X2_In.Text = "" Then
            X2_In.Text = FormatNumber(0, 0)
        Else
            MsgBox("X2 point value is not a number, please reenter.")
            X2_In.Text = ""
            X2_In.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same 0 to 99 rule for the Y destination.
    ''' </summary>
    Private Sub Y2_In_Exit(sender As System.Object, e As System.EventArgs) Handles Y2_In.Leave
        If IsNumeric(Y2_In.Text) Then
            If (Val(Y2_In.Text) < 0 Or Val(Y2_In.Text) > 99) Then
                MsgBox("A number between 0 and 99 inclusive is needed.")
                Y2_In.Text = ""
                Y2_In.Focus()
            Else
                Y2_In.Text = FormatNumber(Val(Y2_In.Text), 0)
            End If
        ElseIf Y2_In.Text = "" Then
            Y2_In.Text = FormatNumber(0, 0)
        Else
            MsgBox("Y2 point value is not a number, please reenter.")
            Y2_In.Text = ""
            Y2_In.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same 0 to 99 rule for the Z destination.
    ''' </summary>
    Private Sub Z2_In_Exit(sender As System.Object, e As System.EventArgs) Handles Z2_In.Leave
        If IsNumeric(Z2_In.Text) Then
            If (Val(Z2_In.Text) < 0 Or Val(Z2_In.Text) > 99) Then
                MsgBox("A number between 0 and 99 inclusive is needed.")
                Z2_In.Text = ""
                Z2_In.Focus()
            Else
                Z2_In.Text = FormatNumber(Val(Z2_In.Text), 0)
            End If
        ElseIf Z2_In.Text = "" Then
            Z2_In.Text = FormatNumber(0, 0)
        Else
            MsgBox("Z2 point value is not a number, please reenter.")
            Z2_In.Text = ""
            Z2_In.Focus()
        End If
    End Sub


    ''' <summary>
    ''' A heading must be at least 0 and under 360, matching the range of the computed courses. It
    ''' keeps three decimals, like the course outputs that JumpSw copies into these boxes.
    ''' </summary>
    Private Sub XY_Hdg_Exit(sender As System.Object, e As System.EventArgs) Handles XY_Hdg.Leave
        If IsNumeric(XY_Hdg.Text) Then
            If (Val(XY_Hdg.Text) >= 0 And Val(XY_Hdg.Text) < 360) Then
                XY_Hdg.Text = FormatNumber(Val(XY_Hdg.Text), 3)
            Else
                MsgBox("Not a valid heading, please reenter.")
                XY_Hdg.Text = ""
                XY_Hdg.Focus()
            End If
        ElseIf XY_Hdg.Text = "" Then
            XY_Hdg.Text = FormatNumber(0, 3)
        Else
            MsgBox("XY_Hdg point value is not a number, please reenter.")
            XY_Hdg.Text = ""
            XY_Hdg.Focus()
        End If
    End Sub
    Private Sub XZ_Hdg_Exit(sender As System.Object, e As System.EventArgs) Handles XZ_Hdg.Leave
        If IsNumeric(XZ_Hdg.Text) Then
            If (Val(XZ_Hdg.Text) >= 0 And Val(XZ_Hdg.Text) < 360) Then
                XZ_Hdg.Text = FormatNumber(Val(XZ_Hdg.Text), 3)
            Else
                MsgBox("Not a valid heading, please reenter.")
                XZ_Hdg.Text = ""
                XZ_Hdg.Focus()
            End If
        ElseIf XZ_Hdg.Text = "" Then
            XZ_Hdg.Text = FormatNumber(0, 3)
        Else
            MsgBox("XZ_Hdg point value is not a number, please reenter.")
            XZ_Hdg.Text = ""
            XZ_Hdg.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The range must be at least 0 and under 7. The check uses the typed value, so 6.6 passes and
    ''' is shown as 7. A blank range becomes 0 here, while CalcAng turns a blank into 1.
    ''' </summary>
    Private Sub Range_In_Exit(sender As System.Object, e As System.EventArgs) Handles Range_In.Leave
        If IsNumeric(Range_In.Text) Then
            If (Val(Range_In.Text) >= 0 And Val(Range_In.Text) < 7) Then
                Range_In.Text = FormatNumber(Val(Range_In.Text), 0)
            Else
                MsgBox("Not a valid Range, please reenter.")
                Range_In.Text = ""
                Range_In.Focus()
            End If
        ElseIf Range_In.Text = "" Then
            Range_In.Text = FormatNumber(0, 0)
        Else
            MsgBox("Range value is not a number, please reenter.")
            Range_In.Text = ""
            Range_In.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Applies the step CalcAng prepared. If the whole distance is shorter than one range step, the
    ''' start jumps straight to the destination; otherwise it goes to the Next point. Example:
    ''' distance 5 with range 6 lands on the destination. The new courses become the headings, so
    ''' the next CalcAng advises turns from them, and the button hides until CalcAng shows it again.
    ''' </summary>
    Private Sub JumpSw_Click(sender As System.Object, e As System.EventArgs) Handles JumpSw.Click

        If Val(Tot_Dist.Text) < Val(Range_In.Text) Then
            X1_In.Text = X2_In.Text
            Y1_In.Text = Y2_In.Text
            Z1_In.Text = Z2_In.Text
        Else
            X1_In.Text = Next_X.Text
            Y1_In.Text = Next_Y.Text
            Z1_In.Text = Next_Z.Text
        End If
        XY_Hdg.Text = XY_Course_Out.Text
        XZ_Hdg.Text = XZ_Course_Out.Text
        Next_X.Text = ""
        Next_Y.Text = ""
        Next_Z.Text = ""
        JumpSw.Visible = False
    End Sub

    ''' <summary>
    ''' Trims each coordinate, left-pads it to at least two characters, and packs the results into
    ''' the fields the properties return. Example: X 5, Y 12 and Z 0 give 051200.
    ''' </summary>
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Dim xf1 As String
        xf1 = Trim$(X1_In.Text)
        If Len(xf1) < 2 Then xf1 = "0" & xf1
        Dim yf1 As String
        yf1 = Trim$(Y1_In.Text)
        If Len(yf1) < 2 Then yf1 = "0" & yf1
        Dim zf1 As String
        zf1 = Trim$(Z1_In.Text)
        If Len(zf1) < 2 Then zf1 = "0" & zf1

        Dim xf2 As String
        xf2 = Trim$(X2_In.Text)
        If Len(xf2) < 2 Then xf2 = "0" & xf2
        Dim yf2 As String
        yf2 = Trim$(Y2_In.Text)
        If Len(yf2) < 2 Then yf2 = "0" & yf2
        Dim zf2 As String
        zf2 = Trim$(Z2_In.Text)
        If Len(zf2) < 2 Then zf2 = "0" & zf2
        Cur_Coords = xf1 & yf1 & zf1
        Dest_Coords = xf2 & yf2 & zf2

        ' The caller tells OK from Cancel by this result; only the OK path updates the packed
        ' coordinates.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Splits the packed strings at characters 1, 3 and 5 into the six boxes. Example: 051200 gives
    ''' X 05, Y 12 and Z 00. Mid returns an empty string when the start is past the end, so a
    ''' shorter string leaves the missing boxes blank.
    ''' </summary>
    Private Sub Navigate_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        X1_In.Text = Mid(Cur_Coords, 1, 2)
        Y1_In.Text = Mid(Cur_Coords, 3, 2)
        Z1_In.Text = Mid(Cur_Coords, 5, 2)
        X2_In.Text = Mid(Dest_Coords, 1, 2)
        Y2_In.Text = Mid(Dest_Coords, 3, 2)
        Z2_In.Text = Mid(Dest_Coords, 5, 2)
    End Sub

End Class
