<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetVessel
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
        Me.BodyMass = New System.Windows.Forms.TextBox()
        Me.BodyRadius = New System.Windows.Forms.TextBox()
        Me.OrbitInc = New System.Windows.Forms.TextBox()
        Me.OrbitHeight = New System.Windows.Forms.TextBox()
        Me.RPOS_Out = New System.Windows.Forms.TextBox()
        Me.RVEL_Out = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CalcParams = New System.Windows.Forms.Button()
        Me.GetScen = New System.Windows.Forms.Button()
        Me.ScenName = New System.Windows.Forms.TextBox()
        Me.GetSys = New System.Windows.Forms.Button()
        Me.Orbiting_Body = New System.Windows.Forms.TextBox()
        Me.System_In = New System.Windows.Forms.TextBox()
        Me.Ship_Name = New System.Windows.Forms.TextBox()
        Me.Module_Name = New System.Windows.Forms.TextBox()
        Me.PathName = New System.Windows.Forms.TextBox()
        Me.ScenWrite = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SystemBox = New System.Windows.Forms.GroupBox()
        Me.ElementBox = New System.Windows.Forms.GroupBox()
        Me.Date_In = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.OrbitLAN = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.OrbitSMA = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ScenarioBox = New System.Windows.Forms.GroupBox()
        Me.SystemBox.SuspendLayout()
        Me.ElementBox.SuspendLayout()
        Me.ScenarioBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'BodyMass
        '
        Me.BodyMass.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BodyMass.Location = New System.Drawing.Point(246, 13)
        Me.BodyMass.Name = "BodyMass"
        Me.BodyMass.ReadOnly = True
        Me.BodyMass.Size = New System.Drawing.Size(100, 20)
        Me.BodyMass.TabIndex = 6
        Me.BodyMass.TabStop = False
        '
        'BodyRadius
        '
        Me.BodyRadius.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BodyRadius.Location = New System.Drawing.Point(246, 39)
        Me.BodyRadius.Name = "BodyRadius"
        Me.BodyRadius.ReadOnly = True
        Me.BodyRadius.Size = New System.Drawing.Size(100, 20)
        Me.BodyRadius.TabIndex = 7
        Me.BodyRadius.TabStop = False
        '
        'OrbitInc
        '
        Me.OrbitInc.Location = New System.Drawing.Point(246, 144)
        Me.OrbitInc.Name = "OrbitInc"
        Me.OrbitInc.Size = New System.Drawing.Size(100, 20)
        Me.OrbitInc.TabIndex = 3
        '
        'OrbitHeight
        '
        Me.OrbitHeight.Location = New System.Drawing.Point(246, 65)
        Me.OrbitHeight.Name = "OrbitHeight"
        Me.OrbitHeight.Size = New System.Drawing.Size(100, 20)
        Me.OrbitHeight.TabIndex = 0
        '
        'RPOS_Out
        '
        Me.RPOS_Out.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RPOS_Out.Location = New System.Drawing.Point(43, 233)
        Me.RPOS_Out.Name = "RPOS_Out"
        Me.RPOS_Out.ReadOnly = True
        Me.RPOS_Out.Size = New System.Drawing.Size(223, 20)
        Me.RPOS_Out.TabIndex = 6
        Me.RPOS_Out.TabStop = False
        '
        'RVEL_Out
        '
        Me.RVEL_Out.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RVEL_Out.Location = New System.Drawing.Point(43, 259)
        Me.RVEL_Out.Name = "RVEL_Out"
        Me.RVEL_Out.ReadOnly = True
        Me.RVEL_Out.Size = New System.Drawing.Size(223, 20)
        Me.RVEL_Out.TabIndex = 7
        Me.RVEL_Out.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(109, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Body's Mass in Kilograms"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(114, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Body's Radius in Meters"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(146, 147)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Desired Inclination"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(234, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Height of Orbit above Planet's Surface in Meters"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(0, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "RPOS"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(2, 262)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "RVEL"
        '
        'CalcParams
        '
        Me.CalcParams.Location = New System.Drawing.Point(285, 260)
        Me.CalcParams.Name = "CalcParams"
        Me.CalcParams.Size = New System.Drawing.Size(75, 36)
        Me.CalcParams.TabIndex = 6
        Me.CalcParams.Text = "Calculate Orbit"
        Me.CalcParams.UseVisualStyleBackColor = True
        '
        'GetScen
        '
        Me.GetScen.Location = New System.Drawing.Point(285, 126)
        Me.GetScen.Name = "GetScen"
        Me.GetScen.Size = New System.Drawing.Size(75, 36)
        Me.GetScen.TabIndex = 1
        Me.GetScen.Text = "Get Scenario"
        Me.GetScen.UseVisualStyleBackColor = True
        '
        'ScenName
        '
        Me.ScenName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ScenName.Location = New System.Drawing.Point(99, 70)
        Me.ScenName.Name = "ScenName"
        Me.ScenName.ReadOnly = True
        Me.ScenName.Size = New System.Drawing.Size(223, 20)
        Me.ScenName.TabIndex = 18
        Me.ScenName.TabStop = False
        '
        'GetSys
        '
        Me.GetSys.Location = New System.Drawing.Point(285, 77)
        Me.GetSys.Name = "GetSys"
        Me.GetSys.Size = New System.Drawing.Size(75, 36)
        Me.GetSys.TabIndex = 1
        Me.GetSys.Text = "Get System"
        Me.GetSys.UseVisualStyleBackColor = True
        '
        'Orbiting_Body
        '
        Me.Orbiting_Body.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Orbiting_Body.Location = New System.Drawing.Point(89, 42)
        Me.Orbiting_Body.Name = "Orbiting_Body"
        Me.Orbiting_Body.ReadOnly = True
        Me.Orbiting_Body.Size = New System.Drawing.Size(223, 20)
        Me.Orbiting_Body.TabIndex = 20
        Me.Orbiting_Body.TabStop = False
        '
        'System_In
        '
        Me.System_In.BackColor = System.Drawing.SystemColors.ControlLight
        Me.System_In.Location = New System.Drawing.Point(89, 16)
        Me.System_In.Name = "System_In"
        Me.System_In.ReadOnly = True
        Me.System_In.Size = New System.Drawing.Size(223, 20)
        Me.System_In.TabIndex = 21
        Me.System_In.TabStop = False
        '
        'Ship_Name
        '
        Me.Ship_Name.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Ship_Name.Location = New System.Drawing.Point(99, 44)
        Me.Ship_Name.Name = "Ship_Name"
        Me.Ship_Name.ReadOnly = True
        Me.Ship_Name.Size = New System.Drawing.Size(223, 20)
        Me.Ship_Name.TabIndex = 22
        Me.Ship_Name.TabStop = False
        '
        'Module_Name
        '
        Me.Module_Name.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Module_Name.Location = New System.Drawing.Point(99, 18)
        Me.Module_Name.Name = "Module_Name"
        Me.Module_Name.ReadOnly = True
        Me.Module_Name.Size = New System.Drawing.Size(223, 20)
        Me.Module_Name.TabIndex = 23
        Me.Module_Name.TabStop = False
        '
        'PathName
        '
        Me.PathName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PathName.Location = New System.Drawing.Point(99, 96)
        Me.PathName.Name = "PathName"
        Me.PathName.ReadOnly = True
        Me.PathName.Size = New System.Drawing.Size(223, 20)
        Me.PathName.TabIndex = 24
        Me.PathName.TabStop = False
        '
        'ScenWrite
        '
        Me.ScenWrite.Location = New System.Drawing.Point(183, 630)
        Me.ScenWrite.Name = "ScenWrite"
        Me.ScenWrite.Size = New System.Drawing.Size(75, 36)
        Me.ScenWrite.TabIndex = 3
        Me.ScenWrite.Text = "Write Scenario"
        Me.ScenWrite.UseVisualStyleBackColor = True
        Me.ScenWrite.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "System Name"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(21, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 13)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Body Name"
        '
        'SystemBox
        '
        Me.SystemBox.Controls.Add(Me.GetSys)
        Me.SystemBox.Controls.Add(Me.Label10)
        Me.SystemBox.Controls.Add(Me.Orbiting_Body)
        Me.SystemBox.Controls.Add(Me.Label9)
        Me.SystemBox.Controls.Add(Me.System_In)
        Me.SystemBox.Location = New System.Drawing.Point(12, 12)
        Me.SystemBox.Name = "SystemBox"
        Me.SystemBox.Size = New System.Drawing.Size(366, 113)
        Me.SystemBox.TabIndex = 0
        Me.SystemBox.TabStop = False
        Me.SystemBox.Text = "System Information"
        '
        'ElementBox
        '
        Me.ElementBox.AutoSize = True
        Me.ElementBox.Controls.Add(Me.Date_In)
        Me.ElementBox.Controls.Add(Me.Label15)
        Me.ElementBox.Controls.Add(Me.OrbitLAN)
        Me.ElementBox.Controls.Add(Me.Label6)
        Me.ElementBox.Controls.Add(Me.OrbitSMA)
        Me.ElementBox.Controls.Add(Me.Label5)
        Me.ElementBox.Controls.Add(Me.CalcParams)
        Me.ElementBox.Controls.Add(Me.BodyMass)
        Me.ElementBox.Controls.Add(Me.BodyRadius)
        Me.ElementBox.Controls.Add(Me.OrbitHeight)
        Me.ElementBox.Controls.Add(Me.RPOS_Out)
        Me.ElementBox.Controls.Add(Me.RVEL_Out)
        Me.ElementBox.Controls.Add(Me.Label8)
        Me.ElementBox.Controls.Add(Me.Label1)
        Me.ElementBox.Controls.Add(Me.Label7)
        Me.ElementBox.Controls.Add(Me.OrbitInc)
        Me.ElementBox.Controls.Add(Me.Label2)
        Me.ElementBox.Controls.Add(Me.Label4)
        Me.ElementBox.Controls.Add(Me.Label3)
        Me.ElementBox.Location = New System.Drawing.Point(12, 295)
        Me.ElementBox.Name = "ElementBox"
        Me.ElementBox.Size = New System.Drawing.Size(366, 315)
        Me.ElementBox.TabIndex = 2
        Me.ElementBox.TabStop = False
        Me.ElementBox.Text = "Orbital Elements"
        Me.ElementBox.Visible = False
        '
        'Date_In
        '
        Me.Date_In.Location = New System.Drawing.Point(14, 185)
        Me.Date_In.Name = "Date_In"
        Me.Date_In.Size = New System.Drawing.Size(138, 20)
        Me.Date_In.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(35, 169)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 13)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Desired MJD Date"
        '
        'OrbitLAN
        '
        Me.OrbitLAN.Location = New System.Drawing.Point(246, 117)
        Me.OrbitLAN.Name = "OrbitLAN"
        Me.OrbitLAN.Size = New System.Drawing.Size(100, 20)
        Me.OrbitLAN.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(173, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Desired LAN"
        '
        'OrbitSMA
        '
        Me.OrbitSMA.Location = New System.Drawing.Point(246, 91)
        Me.OrbitSMA.Name = "OrbitSMA"
        Me.OrbitSMA.Size = New System.Drawing.Size(100, 20)
        Me.OrbitSMA.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(156, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Desired SMA"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(21, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Module Name"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(34, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 13)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Ship Name"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(14, 73)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 13)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Scenario Name"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(19, 99)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 13)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Scenario Path"
        '
        'ScenarioBox
        '
        Me.ScenarioBox.Controls.Add(Me.GetScen)
        Me.ScenarioBox.Controls.Add(Me.Label14)
        Me.ScenarioBox.Controls.Add(Me.ScenName)
        Me.ScenarioBox.Controls.Add(Me.Label13)
        Me.ScenarioBox.Controls.Add(Me.Ship_Name)
        Me.ScenarioBox.Controls.Add(Me.Label12)
        Me.ScenarioBox.Controls.Add(Me.Module_Name)
        Me.ScenarioBox.Controls.Add(Me.Label11)
        Me.ScenarioBox.Controls.Add(Me.PathName)
        Me.ScenarioBox.Location = New System.Drawing.Point(12, 128)
        Me.ScenarioBox.Name = "ScenarioBox"
        Me.ScenarioBox.Size = New System.Drawing.Size(366, 162)
        Me.ScenarioBox.TabIndex = 1
        Me.ScenarioBox.TabStop = False
        Me.ScenarioBox.Text = "Scenario Information"
        Me.ScenarioBox.Visible = False
        '
        'SetVessel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 693)
        Me.Controls.Add(Me.ScenarioBox)
        Me.Controls.Add(Me.ElementBox)
        Me.Controls.Add(Me.SystemBox)
        Me.Controls.Add(Me.ScenWrite)
        Me.Name = "SetVessel"
        Me.Text = "SetVessel"
        Me.SystemBox.ResumeLayout(False)
        Me.SystemBox.PerformLayout()
        Me.ElementBox.ResumeLayout(False)
        Me.ElementBox.PerformLayout()
        Me.ScenarioBox.ResumeLayout(False)
        Me.ScenarioBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BodyMass As System.Windows.Forms.TextBox
    Friend WithEvents BodyRadius As System.Windows.Forms.TextBox
    Friend WithEvents OrbitInc As System.Windows.Forms.TextBox
    Friend WithEvents OrbitHeight As System.Windows.Forms.TextBox
    Friend WithEvents RPOS_Out As System.Windows.Forms.TextBox
    Friend WithEvents RVEL_Out As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CalcParams As System.Windows.Forms.Button
    Friend WithEvents GetScen As System.Windows.Forms.Button
    Friend WithEvents ScenName As System.Windows.Forms.TextBox
    Friend WithEvents GetSys As System.Windows.Forms.Button
    Friend WithEvents Orbiting_Body As System.Windows.Forms.TextBox
    Friend WithEvents System_In As System.Windows.Forms.TextBox
    Friend WithEvents Ship_Name As System.Windows.Forms.TextBox
    Friend WithEvents Module_Name As System.Windows.Forms.TextBox
    Friend WithEvents PathName As System.Windows.Forms.TextBox
    Friend WithEvents ScenWrite As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents SystemBox As System.Windows.Forms.GroupBox
    Friend WithEvents ElementBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ScenarioBox As System.Windows.Forms.GroupBox
    Friend WithEvents OrbitSMA As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents OrbitLAN As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Date_In As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
