<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MultiStarMenu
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
        Me.CreateSys = New System.Windows.Forms.Button()
        Me.EditSys = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Curnt_Coord = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Dest_Coord = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.VesselConf = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CreateSys
        '
        Me.CreateSys.Location = New System.Drawing.Point(101, 91)
        Me.CreateSys.Name = "CreateSys"
        Me.CreateSys.Size = New System.Drawing.Size(75, 23)
        Me.CreateSys.TabIndex = 1
        Me.CreateSys.UseVisualStyleBackColor = True
        Me.CreateSys.Visible = False
        '
        'EditSys
        '
        Me.EditSys.Location = New System.Drawing.Point(101, 145)
        Me.EditSys.Name = "EditSys"
        Me.EditSys.Size = New System.Drawing.Size(75, 23)
        Me.EditSys.TabIndex = 2
        Me.EditSys.UseVisualStyleBackColor = True
        Me.EditSys.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(88, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Astrogate Star Systems"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(95, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Search Star Systems"
        Me.Label3.Visible = False
        '
        'Curnt_Coord
        '
        Me.Curnt_Coord.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Curnt_Coord.Location = New System.Drawing.Point(120, 30)
        Me.Curnt_Coord.Name = "Curnt_Coord"
        Me.Curnt_Coord.ReadOnly = True
        Me.Curnt_Coord.Size = New System.Drawing.Size(53, 20)
        Me.Curnt_Coord.TabIndex = 7
        Me.Curnt_Coord.TabStop = False
        Me.Curnt_Coord.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(96, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Current Coordinates"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(87, 205)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Destination Coordinates"
        '
        'Dest_Coord
        '
        Me.Dest_Coord.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Dest_Coord.Location = New System.Drawing.Point(120, 221)
        Me.Dest_Coord.Name = "Dest_Coord"
        Me.Dest_Coord.ReadOnly = True
        Me.Dest_Coord.Size = New System.Drawing.Size(53, 20)
        Me.Dest_Coord.TabIndex = 9
        Me.Dest_Coord.TabStop = False
        Me.Dest_Coord.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(106, 255)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Vessel Conf"
        '
        'VesselConf
        '
        Me.VesselConf.Location = New System.Drawing.Point(98, 270)
        Me.VesselConf.Name = "VesselConf"
        Me.VesselConf.Size = New System.Drawing.Size(75, 23)
        Me.VesselConf.TabIndex = 11
        Me.VesselConf.UseVisualStyleBackColor = True
        '
        'MultiStarMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 359)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.VesselConf)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Dest_Coord)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Curnt_Coord)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EditSys)
        Me.Controls.Add(Me.CreateSys)
        Me.Name = "MultiStarMenu"
        Me.Text = "AstrogateMenu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CreateSys As System.Windows.Forms.Button
    Friend WithEvents EditSys As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Curnt_Coord As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Dest_Coord As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents VesselConf As System.Windows.Forms.Button
End Class
