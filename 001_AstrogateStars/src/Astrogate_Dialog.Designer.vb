<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Astrogate_Dialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.JumpSw = New System.Windows.Forms.Button()
        Me.NextLocBox = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Next_Y = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Next_X = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Next_Z = New System.Windows.Forms.TextBox()
        Me.RotationBox = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.X_Rot = New System.Windows.Forms.TextBox()
        Me.Z_Rot = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.HeadingBox = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Range_In = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.XY_Hdg = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.XZ_Hdg = New System.Windows.Forms.TextBox()
        Me.CourseBox = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Tot_Dist = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.XY_Course_Out = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.XZ_Course_Out = New System.Windows.Forms.TextBox()
        Me.DestCoordBox = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.X2_In = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Y2_In = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Z2_In = New System.Windows.Forms.TextBox()
        Me.CurCoordBox = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.X1_In = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Y1_In = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Z1_In = New System.Windows.Forms.TextBox()
        Me.CalcAng = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.NextLocBox.SuspendLayout()
        Me.RotationBox.SuspendLayout()
        Me.HeadingBox.SuspendLayout()
        Me.CourseBox.SuspendLayout()
        Me.DestCoordBox.SuspendLayout()
        Me.CurCoordBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(556, 187)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'JumpSw
        '
        Me.JumpSw.Location = New System.Drawing.Point(572, 34)
        Me.JumpSw.Margin = New System.Windows.Forms.Padding(2)
        Me.JumpSw.Name = "JumpSw"
        Me.JumpSw.Size = New System.Drawing.Size(63, 19)
        Me.JumpSw.TabIndex = 55
        Me.JumpSw.Text = "Jump"
        Me.JumpSw.UseVisualStyleBackColor = True
        Me.JumpSw.Visible = False
        '
        'NextLocBox
        '
        Me.NextLocBox.Controls.Add(Me.Label23)
        Me.NextLocBox.Controls.Add(Me.Next_Y)
        Me.NextLocBox.Controls.Add(Me.Label24)
        Me.NextLocBox.Controls.Add(Me.Next_X)
        Me.NextLocBox.Controls.Add(Me.Label26)
        Me.NextLocBox.Controls.Add(Me.Next_Z)
        Me.NextLocBox.Location = New System.Drawing.Point(280, 155)
        Me.NextLocBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NextLocBox.Name = "NextLocBox"
        Me.NextLocBox.Padding = New System.Windows.Forms.Padding(2)
        Me.NextLocBox.Size = New System.Drawing.Size(265, 67)
        Me.NextLocBox.TabIndex = 53
        Me.NextLocBox.TabStop = False
        Me.NextLocBox.Text = "Next Location"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(178, 15)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 13)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "Z"
        '
        'Next_Y
        '
        Me.Next_Y.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Next_Y.Location = New System.Drawing.Point(88, 30)
        Me.Next_Y.Margin = New System.Windows.Forms.Padding(2)
        Me.Next_Y.Name = "Next_Y"
        Me.Next_Y.ReadOnly = True
        Me.Next_Y.Size = New System.Drawing.Size(76, 20)
        Me.Next_Y.TabIndex = 2
        Me.Next_Y.TabStop = False
        Me.Next_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(93, 15)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 13)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "Y"
        '
        'Next_X
        '
        Me.Next_X.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Next_X.Location = New System.Drawing.Point(5, 31)
        Me.Next_X.Margin = New System.Windows.Forms.Padding(2)
        Me.Next_X.Name = "Next_X"
        Me.Next_X.ReadOnly = True
        Me.Next_X.Size = New System.Drawing.Size(76, 20)
        Me.Next_X.TabIndex = 33
        Me.Next_X.TabStop = False
        Me.Next_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(4, 15)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(14, 13)
        Me.Label26.TabIndex = 34
        Me.Label26.Text = "X"
        '
        'Next_Z
        '
        Me.Next_Z.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Next_Z.Location = New System.Drawing.Point(180, 31)
        Me.Next_Z.Margin = New System.Windows.Forms.Padding(2)
        Me.Next_Z.Name = "Next_Z"
        Me.Next_Z.ReadOnly = True
        Me.Next_Z.Size = New System.Drawing.Size(76, 20)
        Me.Next_Z.TabIndex = 35
        Me.Next_Z.TabStop = False
        Me.Next_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RotationBox
        '
        Me.RotationBox.Controls.Add(Me.Label22)
        Me.RotationBox.Controls.Add(Me.X_Rot)
        Me.RotationBox.Controls.Add(Me.Z_Rot)
        Me.RotationBox.Controls.Add(Me.Label21)
        Me.RotationBox.Location = New System.Drawing.Point(280, 83)
        Me.RotationBox.Margin = New System.Windows.Forms.Padding(2)
        Me.RotationBox.Name = "RotationBox"
        Me.RotationBox.Padding = New System.Windows.Forms.Padding(2)
        Me.RotationBox.Size = New System.Drawing.Size(212, 67)
        Me.RotationBox.TabIndex = 54
        Me.RotationBox.TabStop = False
        Me.RotationBox.Text = "Ship Rotation"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(5, 15)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 13)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "X"
        '
        'X_Rot
        '
        Me.X_Rot.BackColor = System.Drawing.SystemColors.ControlLight
        Me.X_Rot.Location = New System.Drawing.Point(7, 31)
        Me.X_Rot.Margin = New System.Windows.Forms.Padding(2)
        Me.X_Rot.Name = "X_Rot"
        Me.X_Rot.ReadOnly = True
        Me.X_Rot.Size = New System.Drawing.Size(95, 20)
        Me.X_Rot.TabIndex = 43
        Me.X_Rot.TabStop = False
        '
        'Z_Rot
        '
        Me.Z_Rot.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Z_Rot.Location = New System.Drawing.Point(105, 31)
        Me.Z_Rot.Margin = New System.Windows.Forms.Padding(2)
        Me.Z_Rot.Name = "Z_Rot"
        Me.Z_Rot.ReadOnly = True
        Me.Z_Rot.Size = New System.Drawing.Size(95, 20)
        Me.Z_Rot.TabIndex = 41
        Me.Z_Rot.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(104, 15)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 13)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "Z"
        '
        'HeadingBox
        '
        Me.HeadingBox.Controls.Add(Me.Label25)
        Me.HeadingBox.Controls.Add(Me.Range_In)
        Me.HeadingBox.Controls.Add(Me.Label20)
        Me.HeadingBox.Controls.Add(Me.XY_Hdg)
        Me.HeadingBox.Controls.Add(Me.Label19)
        Me.HeadingBox.Controls.Add(Me.XZ_Hdg)
        Me.HeadingBox.Location = New System.Drawing.Point(280, 11)
        Me.HeadingBox.Margin = New System.Windows.Forms.Padding(2)
        Me.HeadingBox.Name = "HeadingBox"
        Me.HeadingBox.Padding = New System.Windows.Forms.Padding(2)
        Me.HeadingBox.Size = New System.Drawing.Size(288, 67)
        Me.HeadingBox.TabIndex = 50
        Me.HeadingBox.TabStop = False
        Me.HeadingBox.Text = "Heading"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(174, 17)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(39, 13)
        Me.Label25.TabIndex = 42
        Me.Label25.Text = "Range"
        '
        'Range_In
        '
        Me.Range_In.Location = New System.Drawing.Point(167, 31)
        Me.Range_In.Margin = New System.Windows.Forms.Padding(2)
        Me.Range_In.Name = "Range_In"
        Me.Range_In.Size = New System.Drawing.Size(76, 20)
        Me.Range_In.TabIndex = 2
        Me.Range_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(14, 15)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 13)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "XY"
        '
        'XY_Hdg
        '
        Me.XY_Hdg.Location = New System.Drawing.Point(8, 32)
        Me.XY_Hdg.Margin = New System.Windows.Forms.Padding(2)
        Me.XY_Hdg.Name = "XY_Hdg"
        Me.XY_Hdg.Size = New System.Drawing.Size(76, 20)
        Me.XY_Hdg.TabIndex = 0
        Me.XY_Hdg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(94, 17)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 13)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "XZ"
        '
        'XZ_Hdg
        '
        Me.XZ_Hdg.Location = New System.Drawing.Point(87, 31)
        Me.XZ_Hdg.Margin = New System.Windows.Forms.Padding(2)
        Me.XZ_Hdg.Name = "XZ_Hdg"
        Me.XZ_Hdg.Size = New System.Drawing.Size(76, 20)
        Me.XZ_Hdg.TabIndex = 1
        Me.XZ_Hdg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CourseBox
        '
        Me.CourseBox.Controls.Add(Me.Label17)
        Me.CourseBox.Controls.Add(Me.Tot_Dist)
        Me.CourseBox.Controls.Add(Me.Label7)
        Me.CourseBox.Controls.Add(Me.XY_Course_Out)
        Me.CourseBox.Controls.Add(Me.Label18)
        Me.CourseBox.Controls.Add(Me.XZ_Course_Out)
        Me.CourseBox.Location = New System.Drawing.Point(11, 155)
        Me.CourseBox.Margin = New System.Windows.Forms.Padding(2)
        Me.CourseBox.Name = "CourseBox"
        Me.CourseBox.Padding = New System.Windows.Forms.Padding(2)
        Me.CourseBox.Size = New System.Drawing.Size(265, 67)
        Me.CourseBox.TabIndex = 52
        Me.CourseBox.TabStop = False
        Me.CourseBox.Text = "Course"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(178, 15)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "XZ Course"
        '
        'Tot_Dist
        '
        Me.Tot_Dist.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Tot_Dist.Location = New System.Drawing.Point(88, 30)
        Me.Tot_Dist.Margin = New System.Windows.Forms.Padding(2)
        Me.Tot_Dist.Name = "Tot_Dist"
        Me.Tot_Dist.ReadOnly = True
        Me.Tot_Dist.Size = New System.Drawing.Size(76, 20)
        Me.Tot_Dist.TabIndex = 2
        Me.Tot_Dist.TabStop = False
        Me.Tot_Dist.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(93, 15)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Total Dist."
        '
        'XY_Course_Out
        '
        Me.XY_Course_Out.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XY_Course_Out.Location = New System.Drawing.Point(5, 31)
        Me.XY_Course_Out.Margin = New System.Windows.Forms.Padding(2)
        Me.XY_Course_Out.Name = "XY_Course_Out"
        Me.XY_Course_Out.ReadOnly = True
        Me.XY_Course_Out.Size = New System.Drawing.Size(76, 20)
        Me.XY_Course_Out.TabIndex = 33
        Me.XY_Course_Out.TabStop = False
        Me.XY_Course_Out.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(4, 15)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(57, 13)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "XY Course"
        '
        'XZ_Course_Out
        '
        Me.XZ_Course_Out.BackColor = System.Drawing.SystemColors.ControlLight
        Me.XZ_Course_Out.Location = New System.Drawing.Point(180, 31)
        Me.XZ_Course_Out.Margin = New System.Windows.Forms.Padding(2)
        Me.XZ_Course_Out.Name = "XZ_Course_Out"
        Me.XZ_Course_Out.ReadOnly = True
        Me.XZ_Course_Out.Size = New System.Drawing.Size(76, 20)
        Me.XZ_Course_Out.TabIndex = 35
        Me.XZ_Course_Out.TabStop = False
        Me.XZ_Course_Out.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DestCoordBox
        '
        Me.DestCoordBox.Controls.Add(Me.Label2)
        Me.DestCoordBox.Controls.Add(Me.X2_In)
        Me.DestCoordBox.Controls.Add(Me.Label3)
        Me.DestCoordBox.Controls.Add(Me.Y2_In)
        Me.DestCoordBox.Controls.Add(Me.Label12)
        Me.DestCoordBox.Controls.Add(Me.Z2_In)
        Me.DestCoordBox.Location = New System.Drawing.Point(11, 83)
        Me.DestCoordBox.Margin = New System.Windows.Forms.Padding(2)
        Me.DestCoordBox.Name = "DestCoordBox"
        Me.DestCoordBox.Padding = New System.Windows.Forms.Padding(2)
        Me.DestCoordBox.Size = New System.Drawing.Size(265, 67)
        Me.DestCoordBox.TabIndex = 49
        Me.DestCoordBox.TabStop = False
        Me.DestCoordBox.Text = "Destination Coordinates"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(36, 15)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "X2"
        '
        'X2_In
        '
        Me.X2_In.Location = New System.Drawing.Point(8, 28)
        Me.X2_In.Margin = New System.Windows.Forms.Padding(2)
        Me.X2_In.Name = "X2_In"
        Me.X2_In.Size = New System.Drawing.Size(76, 20)
        Me.X2_In.TabIndex = 0
        Me.X2_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(125, 15)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Y2"
        '
        'Y2_In
        '
        Me.Y2_In.Location = New System.Drawing.Point(95, 28)
        Me.Y2_In.Margin = New System.Windows.Forms.Padding(2)
        Me.Y2_In.Name = "Y2_In"
        Me.Y2_In.Size = New System.Drawing.Size(76, 20)
        Me.Y2_In.TabIndex = 1
        Me.Y2_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(210, 15)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Z2"
        '
        'Z2_In
        '
        Me.Z2_In.Location = New System.Drawing.Point(180, 28)
        Me.Z2_In.Margin = New System.Windows.Forms.Padding(2)
        Me.Z2_In.Name = "Z2_In"
        Me.Z2_In.Size = New System.Drawing.Size(76, 20)
        Me.Z2_In.TabIndex = 2
        Me.Z2_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CurCoordBox
        '
        Me.CurCoordBox.Controls.Add(Me.Label1)
        Me.CurCoordBox.Controls.Add(Me.X1_In)
        Me.CurCoordBox.Controls.Add(Me.Label4)
        Me.CurCoordBox.Controls.Add(Me.Y1_In)
        Me.CurCoordBox.Controls.Add(Me.Label11)
        Me.CurCoordBox.Controls.Add(Me.Z1_In)
        Me.CurCoordBox.Location = New System.Drawing.Point(11, 11)
        Me.CurCoordBox.Margin = New System.Windows.Forms.Padding(2)
        Me.CurCoordBox.Name = "CurCoordBox"
        Me.CurCoordBox.Padding = New System.Windows.Forms.Padding(2)
        Me.CurCoordBox.Size = New System.Drawing.Size(265, 67)
        Me.CurCoordBox.TabIndex = 48
        Me.CurCoordBox.TabStop = False
        Me.CurCoordBox.Text = "Current Coordinates"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(36, 15)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "X1"
        '
        'X1_In
        '
        Me.X1_In.BackColor = System.Drawing.SystemColors.ControlLight
        Me.X1_In.Location = New System.Drawing.Point(8, 32)
        Me.X1_In.Margin = New System.Windows.Forms.Padding(2)
        Me.X1_In.Name = "X1_In"
        Me.X1_In.ReadOnly = True
        Me.X1_In.Size = New System.Drawing.Size(76, 20)
        Me.X1_In.TabIndex = 0
        Me.X1_In.TabStop = False
        Me.X1_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(124, 15)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Y1"
        '
        'Y1_In
        '
        Me.Y1_In.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Y1_In.Location = New System.Drawing.Point(94, 32)
        Me.Y1_In.Margin = New System.Windows.Forms.Padding(2)
        Me.Y1_In.Name = "Y1_In"
        Me.Y1_In.ReadOnly = True
        Me.Y1_In.Size = New System.Drawing.Size(76, 20)
        Me.Y1_In.TabIndex = 1
        Me.Y1_In.TabStop = False
        Me.Y1_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(211, 15)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Z1"
        '
        'Z1_In
        '
        Me.Z1_In.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Z1_In.Location = New System.Drawing.Point(181, 32)
        Me.Z1_In.Margin = New System.Windows.Forms.Padding(2)
        Me.Z1_In.Name = "Z1_In"
        Me.Z1_In.ReadOnly = True
        Me.Z1_In.Size = New System.Drawing.Size(76, 20)
        Me.Z1_In.TabIndex = 2
        Me.Z1_In.TabStop = False
        Me.Z1_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CalcAng
        '
        Me.CalcAng.Location = New System.Drawing.Point(572, 11)
        Me.CalcAng.Margin = New System.Windows.Forms.Padding(2)
        Me.CalcAng.Name = "CalcAng"
        Me.CalcAng.Size = New System.Drawing.Size(63, 19)
        Me.CalcAng.TabIndex = 51
        Me.CalcAng.Text = "Caculate"
        Me.CalcAng.UseVisualStyleBackColor = True
        '
        'Astrogate_Dialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(714, 228)
        Me.Controls.Add(Me.JumpSw)
        Me.Controls.Add(Me.NextLocBox)
        Me.Controls.Add(Me.RotationBox)
        Me.Controls.Add(Me.HeadingBox)
        Me.Controls.Add(Me.CourseBox)
        Me.Controls.Add(Me.DestCoordBox)
        Me.Controls.Add(Me.CurCoordBox)
        Me.Controls.Add(Me.CalcAng)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Astrogate_Dialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Astrogate"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.NextLocBox.ResumeLayout(False)
        Me.NextLocBox.PerformLayout()
        Me.RotationBox.ResumeLayout(False)
        Me.RotationBox.PerformLayout()
        Me.HeadingBox.ResumeLayout(False)
        Me.HeadingBox.PerformLayout()
        Me.CourseBox.ResumeLayout(False)
        Me.CourseBox.PerformLayout()
        Me.DestCoordBox.ResumeLayout(False)
        Me.DestCoordBox.PerformLayout()
        Me.CurCoordBox.ResumeLayout(False)
        Me.CurCoordBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents JumpSw As System.Windows.Forms.Button
    Friend WithEvents NextLocBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Next_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Next_X As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Next_Z As System.Windows.Forms.TextBox
    Friend WithEvents RotationBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents X_Rot As System.Windows.Forms.TextBox
    Friend WithEvents Z_Rot As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents HeadingBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Range_In As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents XY_Hdg As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents XZ_Hdg As System.Windows.Forms.TextBox
    Friend WithEvents CourseBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Tot_Dist As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents XY_Course_Out As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents XZ_Course_Out As System.Windows.Forms.TextBox
    Friend WithEvents DestCoordBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents X2_In As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Y2_In As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Z2_In As System.Windows.Forms.TextBox
    Friend WithEvents CurCoordBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents X1_In As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Y1_In As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Z1_In As System.Windows.Forms.TextBox
    Friend WithEvents CalcAng As System.Windows.Forms.Button

End Class
