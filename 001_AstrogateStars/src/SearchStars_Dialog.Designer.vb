<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchStars_Dialog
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

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PrintConf As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StarType As System.Windows.Forms.Button
    Friend WithEvents StellarType As System.Windows.Forms.Button
    Friend WithEvents StarName As System.Windows.Forms.Button
    Friend WithEvents StarCoord As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MoonsBox As System.Windows.Forms.GroupBox
    Friend WithEvents AtmHorizonAltTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CloudMicrotextureAltUTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PrevMoon As System.Windows.Forms.Button
    Friend WithEvents NextMoon As System.Windows.Forms.Button
    Friend WithEvents CloudMicrotextureAltLTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CloudShadowDepthTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CloudRotPeriodTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CloudAltTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeColor_BTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeColor_GTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeColor_RTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AtmColor_BTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AtmColor_GTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AtmColor_RTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeShiftTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeDenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeExtentTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AtmAltLimitTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AtmGammaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AtmGasConstantTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AtmDensity0TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AtmPressure0TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LANTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ObliquityTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SidrealRotPeriodTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AlbedoBTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AlbedoGTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AlbedoRTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SizeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MassTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents MeanLongitudeTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LongAscNodeTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LongPeriphelionTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents EccentrictyTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents InclinationTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SemiMajorAxisTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Moon_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlanetsBox As System.Windows.Forms.GroupBox
    Friend WithEvents Planet_IDXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RingsUTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrevPlan As System.Windows.Forms.Button
    Friend WithEvents NextPlan As System.Windows.Forms.Button
    Friend WithEvents RingsLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NbrMoonsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloudMicrotextureAltUTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloudMicrotextureAltLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloudShadowDepthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloudRotPeriodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloudAltTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeExtentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeDensTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeColor_BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeColor_GTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeColor_RTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmColor_BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmColor_GTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmColor_RTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeShiftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmHorizonAltTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmAltLimitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmGammaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmGasConstantTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmDensity0TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AtmPressure0TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LANTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ObliquityTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SidrealRotPeriodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AlbedoBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AlbedoGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AlbedoRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MassTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MeanLongitudeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LongAscNodeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LongPeriphelionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InclinationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EccentrictyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SemiMajorAxisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Planet_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Planet_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents System_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PrevStar As System.Windows.Forms.Button
    Friend WithEvents NextStar As System.Windows.Forms.Button
    Friend WithEvents NbrPlanetsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LongAscNodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Star_ColorGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Star_ColorBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Star_ColorRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadiusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Star_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stellar_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Star_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Star_CoordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents SelectSys As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents InnerBound As System.Windows.Forms.TextBox
    Friend WithEvents OuterBound As System.Windows.Forms.TextBox
    Friend WithEvents CurPos As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents SelPlanet As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents SelMoon As System.Windows.Forms.Button
    Friend WithEvents Moon_IDXTextBox As TextBox
End Class
