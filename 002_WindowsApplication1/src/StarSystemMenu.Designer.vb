<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StarSystemMenu
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SetupSys = New System.Windows.Forms.Button()
        Me.CreateSys = New System.Windows.Forms.Button()
        Me.SearchSys = New System.Windows.Forms.Button()
        Me.TextureSys = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.SetupSys.Location = New System.Drawing.Point(86, 20)
        Me.SetupSys.Name = "SetupSys"
        Me.SetupSys.Size = New System.Drawing.Size(120, 23)
        Me.SetupSys.TabIndex = 1
        Me.SetupSys.Text = "Setup"
        Me.SetupSys.UseVisualStyleBackColor = True
        Me.CreateSys.Location = New System.Drawing.Point(86, 60)
        Me.CreateSys.Name = "CreateSys"
        Me.CreateSys.Size = New System.Drawing.Size(120, 23)
        Me.CreateSys.TabIndex = 2
        Me.CreateSys.Text = "Create Stars"
        Me.CreateSys.UseVisualStyleBackColor = True
        Me.SearchSys.Location = New System.Drawing.Point(86, 100)
        Me.SearchSys.Name = "SearchSys"
        Me.SearchSys.Size = New System.Drawing.Size(120, 23)
        Me.SearchSys.TabIndex = 3
        Me.SearchSys.Text = "Search System"
        Me.SearchSys.UseVisualStyleBackColor = True
        Me.TextureSys.Location = New System.Drawing.Point(86, 140)
        Me.TextureSys.Name = "TextureSys"
        Me.TextureSys.Size = New System.Drawing.Size(120, 23)
        Me.TextureSys.TabIndex = 4
        Me.TextureSys.Text = "System Textures"
        Me.TextureSys.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 190)
        Me.Controls.Add(Me.TextureSys)
        Me.Controls.Add(Me.SearchSys)
        Me.Controls.Add(Me.CreateSys)
        Me.Controls.Add(Me.SetupSys)
        Me.Name = "StarSystemMenu"
        Me.Text = "StarSystemMenu"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SetupSys As System.Windows.Forms.Button
    Friend WithEvents CreateSys As System.Windows.Forms.Button
    Friend WithEvents SearchSys As System.Windows.Forms.Button
    Friend WithEvents TextureSys As System.Windows.Forms.Button
End Class
