<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintConf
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
        Me.components = New System.ComponentModel.Container()
        Me.RootPathText = New System.Windows.Forms.TextBox()
        Me.SelectOrbiter = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PrintSys = New System.Windows.Forms.Button()
        Me.SysCoord = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.CloseForm = New System.Windows.Forms.Button()
        Me.ProgressBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'RootPathText
        '
        Me.RootPathText.Location = New System.Drawing.Point(12, 30)
        Me.RootPathText.Name = "RootPathText"
        Me.RootPathText.Size = New System.Drawing.Size(258, 20)
        Me.RootPathText.TabIndex = 0
        '
        'SelectOrbiter
        '
        Me.SelectOrbiter.Location = New System.Drawing.Point(89, 65)
        Me.SelectOrbiter.Name = "SelectOrbiter"
        Me.SelectOrbiter.Size = New System.Drawing.Size(98, 37)
        Me.SelectOrbiter.TabIndex = 1
        Me.SelectOrbiter.Text = "Select Orbiter Location"
        Me.SelectOrbiter.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(103, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Orbiter Directory"
        '
        'PrintSys
        '
        Me.PrintSys.Location = New System.Drawing.Point(106, 170)
        Me.PrintSys.Name = "PrintSys"
        Me.PrintSys.Size = New System.Drawing.Size(75, 23)
        Me.PrintSys.TabIndex = 3
        Me.PrintSys.Text = "Print System"
        Me.PrintSys.UseVisualStyleBackColor = True
        '
        'SysCoord
        '
        Me.SysCoord.Location = New System.Drawing.Point(86, 127)
        Me.SysCoord.Name = "SysCoord"
        Me.SysCoord.Size = New System.Drawing.Size(100, 20)
        Me.SysCoord.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "System Coords:"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'CloseForm
        '
        Me.CloseForm.Location = New System.Drawing.Point(106, 214)
        Me.CloseForm.Name = "CloseForm"
        Me.CloseForm.Size = New System.Drawing.Size(75, 23)
        Me.CloseForm.TabIndex = 6
        Me.CloseForm.Text = "Close"
        Me.CloseForm.UseVisualStyleBackColor = True
        '
        'ProgressBox
        '
        Me.ProgressBox.Location = New System.Drawing.Point(90, 260)
        Me.ProgressBox.Name = "ProgressBox"
        Me.ProgressBox.Size = New System.Drawing.Size(91, 20)
        Me.ProgressBox.TabIndex = 7
        '
        'PrintConf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 319)
        Me.Controls.Add(Me.ProgressBox)
        Me.Controls.Add(Me.CloseForm)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SysCoord)
        Me.Controls.Add(Me.PrintSys)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SelectOrbiter)
        Me.Controls.Add(Me.RootPathText)
        Me.Name = "PrintConf"
        Me.Text = "PrintConf"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RootPathText As System.Windows.Forms.TextBox
    Friend WithEvents SelectOrbiter As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrintSys As System.Windows.Forms.Button
    Friend WithEvents SysCoord As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents CloseForm As System.Windows.Forms.Button
    Friend WithEvents ProgressBox As System.Windows.Forms.TextBox
End Class
