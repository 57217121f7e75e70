<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setup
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
        Me.DataBasePath = New System.Windows.Forms.TextBox()
        Me.RootPathText = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GetData = New System.Windows.Forms.Button()
        Me.CloseIt = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'DataBasePath
        '
        Me.DataBasePath.Location = New System.Drawing.Point(12, 35)
        Me.DataBasePath.Name = "DataBasePath"
        Me.DataBasePath.Size = New System.Drawing.Size(427, 20)
        Me.DataBasePath.TabIndex = 0
        '
        'RootPathText
        '
        Me.RootPathText.Location = New System.Drawing.Point(12, 84)
        Me.RootPathText.Name = "RootPathText"
        Me.RootPathText.Size = New System.Drawing.Size(427, 20)
        Me.RootPathText.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(139, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "MultiStarOrbiter Database"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(161, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Orbiter Root Path"
        '
        'GetData
        '
        Me.GetData.Location = New System.Drawing.Point(164, 130)
        Me.GetData.Name = "GetData"
        Me.GetData.Size = New System.Drawing.Size(75, 23)
        Me.GetData.TabIndex = 4
        Me.GetData.Text = "Search"
        Me.GetData.UseVisualStyleBackColor = True
        '
        'CloseIt
        '
        Me.CloseIt.Location = New System.Drawing.Point(164, 188)
        Me.CloseIt.Name = "CloseIt"
        Me.CloseIt.Size = New System.Drawing.Size(75, 36)
        Me.CloseIt.TabIndex = 5
        Me.CloseIt.Text = "Save and Close"
        Me.CloseIt.UseVisualStyleBackColor = True
        '
        'Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(451, 266)
        Me.Controls.Add(Me.CloseIt)
        Me.Controls.Add(Me.GetData)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RootPathText)
        Me.Controls.Add(Me.DataBasePath)
        Me.Name = "Setup"
        Me.Text = "SetUp"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataBasePath As System.Windows.Forms.TextBox
    Friend WithEvents RootPathText As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GetData As System.Windows.Forms.Button
    Friend WithEvents CloseIt As System.Windows.Forms.Button
End Class
