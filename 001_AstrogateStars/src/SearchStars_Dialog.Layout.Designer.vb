Partial Class SearchStars_Dialog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim AtmHorizonAltLabel1 As System.Windows.Forms.Label
        Dim CloudMicrotextureAltULabel1 As System.Windows.Forms.Label
        Dim CloudMicrotextureAltLLabel1 As System.Windows.Forms.Label
        Dim CloudShadowDepthLabel1 As System.Windows.Forms.Label
        Dim CloudRotPeriodLabel1 As System.Windows.Forms.Label
        Dim CloudAltLabel1 As System.Windows.Forms.Label
        Dim AtmHazeColor_BLabel1 As System.Windows.Forms.Label
        Dim AtmHazeColor_GLabel1 As System.Windows.Forms.Label
        Dim AtmHazeColor_RLabel1 As System.Windows.Forms.Label
        Dim AtmColor_BLabel1 As System.Windows.Forms.Label
        Dim AtmColor_GLabel1 As System.Windows.Forms.Label
        Dim AtmColor_RLabel1 As System.Windows.Forms.Label
        Dim AtmHazeShiftLabel1 As System.Windows.Forms.Label
        Dim AtmHazeDenLabel As System.Windows.Forms.Label
        Dim AtmHazeExtentLabel1 As System.Windows.Forms.Label
        Dim AtmAltLimitLabel1 As System.Windows.Forms.Label
        Dim AtmGammaLabel1 As System.Windows.Forms.Label
        Dim AtmGasConstantLabel1 As System.Windows.Forms.Label
        Dim AtmDensity0Label1 As System.Windows.Forms.Label
        Dim AtmPressure0Label1 As System.Windows.Forms.Label
        Dim LANLabel2 As System.Windows.Forms.Label
        Dim ObliquityLabel2 As System.Windows.Forms.Label
        Dim SidrealRotPeriodLabel1 As System.Windows.Forms.Label
        Dim AlbedoBLabel1 As System.Windows.Forms.Label
        Dim AlbedoGLabel1 As System.Windows.Forms.Label
        Dim AlbedoRLabel1 As System.Windows.Forms.Label
        Dim SizeLabel1 As System.Windows.Forms.Label
        Dim MassLabel2 As System.Windows.Forms.Label
        Dim MeanLongitudeLabel2 As System.Windows.Forms.Label
        Dim LongAscNodeLabel2 As System.Windows.Forms.Label
        Dim LongPeriphelionLabel1 As System.Windows.Forms.Label
        Dim EccentrictyLabel1 As System.Windows.Forms.Label
        Dim InclinationLabel1 As System.Windows.Forms.Label
        Dim SemiMajorAxisLabel1 As System.Windows.Forms.Label
        Dim Moon_NameLabel As System.Windows.Forms.Label
        Dim Moon_TypeLabel As System.Windows.Forms.Label
        Dim Planet_IDXLabel As System.Windows.Forms.Label
        Dim RingsULabel As System.Windows.Forms.Label
        Dim RingsLLabel As System.Windows.Forms.Label
        Dim NbrMoonsLabel As System.Windows.Forms.Label
        Dim CloudMicrotextureAltULabel As System.Windows.Forms.Label
        Dim CloudMicrotextureAltLLabel As System.Windows.Forms.Label
        Dim CloudShadowDepthLabel As System.Windows.Forms.Label
        Dim CloudRotPeriodLabel As System.Windows.Forms.Label
        Dim CloudAltLabel As System.Windows.Forms.Label
        Dim AtmHazeExtentLabel As System.Windows.Forms.Label
        Dim AtmHazeDensLabel As System.Windows.Forms.Label
        Dim AtmHazeColor_BLabel As System.Windows.Forms.Label
        Dim AtmHazeColor_GLabel As System.Windows.Forms.Label
        Dim AtmHazeColor_RLabel As System.Windows.Forms.Label
        Dim AtmColor_BLabel As System.Windows.Forms.Label
        Dim AtmColor_GLabel As System.Windows.Forms.Label
        Dim AtmColor_RLabel As System.Windows.Forms.Label
        Dim AtmHazeShiftLabel As System.Windows.Forms.Label
        Dim AtmHorizonAltLabel As System.Windows.Forms.Label
        Dim AtmAltLimitLabel As System.Windows.Forms.Label
        Dim AtmGammaLabel As System.Windows.Forms.Label
        Dim AtmGasConstantLabel As System.Windows.Forms.Label
        Dim AtmDensity0Label As System.Windows.Forms.Label
        Dim AtmPressure0Label As System.Windows.Forms.Label
        Dim LANLabel1 As System.Windows.Forms.Label
        Dim ObliquityLabel1 As System.Windows.Forms.Label
        Dim SidrealRotPeriodLabel As System.Windows.Forms.Label
        Dim AlbedoBLabel As System.Windows.Forms.Label
        Dim AlbedoGLabel As System.Windows.Forms.Label
        Dim AlbedoRLabel As System.Windows.Forms.Label
        Dim SizeLabel As System.Windows.Forms.Label
        Dim MassLabel1 As System.Windows.Forms.Label
        Dim MeanLongitudeLabel1 As System.Windows.Forms.Label
        Dim LongAscNodeLabel1 As System.Windows.Forms.Label
        Dim LongPeriphelionLabel As System.Windows.Forms.Label
        Dim InclinationLabel As System.Windows.Forms.Label
        Dim EccentrictyLabel As System.Windows.Forms.Label
        Dim SemiMajorAxisLabel As System.Windows.Forms.Label
        Dim Planet_NameLabel As System.Windows.Forms.Label
        Dim Planet_TypeLabel As System.Windows.Forms.Label
        Dim System_NameLabel As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim NbrPlanetsLabel As System.Windows.Forms.Label
        Dim LongAscNodeLabel As System.Windows.Forms.Label
        Dim Star_ColorGLabel As System.Windows.Forms.Label
        Dim Star_ColorBLabel As System.Windows.Forms.Label
        Dim Star_ColorRLabel As System.Windows.Forms.Label
        Dim RadiusLabel As System.Windows.Forms.Label
        Dim MassLabel As System.Windows.Forms.Label
        Dim Star_TypeLabel As System.Windows.Forms.Label
        Dim Star_NameLabel As System.Windows.Forms.Label
        Dim Star_CoordLabel As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.PrintConf = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StarType = New System.Windows.Forms.Button()
        Me.StellarType = New System.Windows.Forms.Button()
        Me.StarName = New System.Windows.Forms.Button()
        Me.StarCoord = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.MoonsBox = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.SelMoon = New System.Windows.Forms.Button()
        Me.AtmHorizonAltTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CloudMicrotextureAltUTextBox1 = New System.Windows.Forms.TextBox()
        Me.PrevMoon = New System.Windows.Forms.Button()
        Me.NextMoon = New System.Windows.Forms.Button()
        Me.CloudMicrotextureAltLTextBox1 = New System.Windows.Forms.TextBox()
        Me.CloudShadowDepthTextBox1 = New System.Windows.Forms.TextBox()
        Me.CloudRotPeriodTextBox1 = New System.Windows.Forms.TextBox()
        Me.CloudAltTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmHazeColor_BTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmHazeColor_GTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmHazeColor_RTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmColor_BTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmColor_GTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmColor_RTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmHazeShiftTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmHazeDenTextBox = New System.Windows.Forms.TextBox()
        Me.AtmHazeExtentTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmAltLimitTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmGammaTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmGasConstantTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmDensity0TextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmPressure0TextBox1 = New System.Windows.Forms.TextBox()
        Me.LANTextBox2 = New System.Windows.Forms.TextBox()
        Me.ObliquityTextBox2 = New System.Windows.Forms.TextBox()
        Me.SidrealRotPeriodTextBox1 = New System.Windows.Forms.TextBox()
        Me.AlbedoBTextBox1 = New System.Windows.Forms.TextBox()
        Me.AlbedoGTextBox1 = New System.Windows.Forms.TextBox()
        Me.AlbedoRTextBox1 = New System.Windows.Forms.TextBox()
        Me.SizeTextBox1 = New System.Windows.Forms.TextBox()
        Me.MassTextBox2 = New System.Windows.Forms.TextBox()
        Me.MeanLongitudeTextBox2 = New System.Windows.Forms.TextBox()
        Me.LongAscNodeTextBox2 = New System.Windows.Forms.TextBox()
        Me.LongPeriphelionTextBox1 = New System.Windows.Forms.TextBox()
        Me.EccentrictyTextBox1 = New System.Windows.Forms.TextBox()
        Me.InclinationTextBox1 = New System.Windows.Forms.TextBox()
        Me.SemiMajorAxisTextBox1 = New System.Windows.Forms.TextBox()
        Me.Moon_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Moon_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.PlanetsBox = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.SelPlanet = New System.Windows.Forms.Button()
        Me.Planet_IDXTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RingsUTextBox = New System.Windows.Forms.TextBox()
        Me.PrevPlan = New System.Windows.Forms.Button()
        Me.NextPlan = New System.Windows.Forms.Button()
        Me.RingsLTextBox = New System.Windows.Forms.TextBox()
        Me.NbrMoonsTextBox = New System.Windows.Forms.TextBox()
        Me.CloudMicrotextureAltUTextBox = New System.Windows.Forms.TextBox()
        Me.CloudMicrotextureAltLTextBox = New System.Windows.Forms.TextBox()
        Me.CloudShadowDepthTextBox = New System.Windows.Forms.TextBox()
        Me.CloudRotPeriodTextBox = New System.Windows.Forms.TextBox()
        Me.CloudAltTextBox = New System.Windows.Forms.TextBox()
        Me.AtmHazeExtentTextBox = New System.Windows.Forms.TextBox()
        Me.AtmHazeDensTextBox = New System.Windows.Forms.TextBox()
        Me.AtmHazeColor_BTextBox = New System.Windows.Forms.TextBox()
        Me.AtmHazeColor_GTextBox = New System.Windows.Forms.TextBox()
        Me.AtmHazeColor_RTextBox = New System.Windows.Forms.TextBox()
        Me.AtmColor_BTextBox = New System.Windows.Forms.TextBox()
        Me.AtmColor_GTextBox = New System.Windows.Forms.TextBox()
        Me.AtmColor_RTextBox = New System.Windows.Forms.TextBox()
        Me.AtmHazeShiftTextBox = New System.Windows.Forms.TextBox()
        Me.AtmHorizonAltTextBox = New System.Windows.Forms.TextBox()
        Me.AtmAltLimitTextBox = New System.Windows.Forms.TextBox()
        Me.AtmGammaTextBox = New System.Windows.Forms.TextBox()
        Me.AtmGasConstantTextBox = New System.Windows.Forms.TextBox()
        Me.AtmDensity0TextBox = New System.Windows.Forms.TextBox()
        Me.AtmPressure0TextBox = New System.Windows.Forms.TextBox()
        Me.LANTextBox1 = New System.Windows.Forms.TextBox()
        Me.ObliquityTextBox1 = New System.Windows.Forms.TextBox()
        Me.SidrealRotPeriodTextBox = New System.Windows.Forms.TextBox()
        Me.AlbedoBTextBox = New System.Windows.Forms.TextBox()
        Me.AlbedoGTextBox = New System.Windows.Forms.TextBox()
        Me.AlbedoRTextBox = New System.Windows.Forms.TextBox()
        Me.SizeTextBox = New System.Windows.Forms.TextBox()
        Me.MassTextBox1 = New System.Windows.Forms.TextBox()
        Me.MeanLongitudeTextBox1 = New System.Windows.Forms.TextBox()
        Me.LongAscNodeTextBox1 = New System.Windows.Forms.TextBox()
        Me.LongPeriphelionTextBox = New System.Windows.Forms.TextBox()
        Me.InclinationTextBox = New System.Windows.Forms.TextBox()
        Me.EccentrictyTextBox = New System.Windows.Forms.TextBox()
        Me.SemiMajorAxisTextBox = New System.Windows.Forms.TextBox()
        Me.Planet_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Planet_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SelectSys = New System.Windows.Forms.Button()
        Me.System_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PrevStar = New System.Windows.Forms.Button()
        Me.NextStar = New System.Windows.Forms.Button()
        Me.NbrPlanetsTextBox = New System.Windows.Forms.TextBox()
        Me.LongAscNodeTextBox = New System.Windows.Forms.TextBox()
        Me.Star_ColorGTextBox = New System.Windows.Forms.TextBox()
        Me.Star_ColorBTextBox = New System.Windows.Forms.TextBox()
        Me.Star_ColorRTextBox = New System.Windows.Forms.TextBox()
        Me.RadiusTextBox = New System.Windows.Forms.TextBox()
        Me.MassTextBox = New System.Windows.Forms.TextBox()
        Me.Star_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.Stellar_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.Star_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Star_CoordTextBox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.InnerBound = New System.Windows.Forms.TextBox()
        Me.OuterBound = New System.Windows.Forms.TextBox()
        Me.CurPos = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Moon_IDXTextBox = New System.Windows.Forms.TextBox()
        AtmHorizonAltLabel1 = New System.Windows.Forms.Label()
        CloudMicrotextureAltULabel1 = New System.Windows.Forms.Label()
        CloudMicrotextureAltLLabel1 = New System.Windows.Forms.Label()
        CloudShadowDepthLabel1 = New System.Windows.Forms.Label()
        CloudRotPeriodLabel1 = New System.Windows.Forms.Label()
        CloudAltLabel1 = New System.Windows.Forms.Label()
        AtmHazeColor_BLabel1 = New System.Windows.Forms.Label()
        AtmHazeColor_GLabel1 = New System.Windows.Forms.Label()
        AtmHazeColor_RLabel1 = New System.Windows.Forms.Label()
        AtmColor_BLabel1 = New System.Windows.Forms.Label()
        AtmColor_GLabel1 = New System.Windows.Forms.Label()
        AtmColor_RLabel1 = New System.Windows.Forms.Label()
        AtmHazeShiftLabel1 = New System.Windows.Forms.Label()
        AtmHazeDenLabel = New System.Windows.Forms.Label()
        AtmHazeExtentLabel1 = New System.Windows.Forms.Label()
        AtmAltLimitLabel1 = New System.Windows.Forms.Label()
        AtmGammaLabel1 = New System.Windows.Forms.Label()
        AtmGasConstantLabel1 = New System.Windows.Forms.Label()
        AtmDensity0Label1 = New System.Windows.Forms.Label()
        AtmPressure0Label1 = New System.Windows.Forms.Label()
        LANLabel2 = New System.Windows.Forms.Label()
        ObliquityLabel2 = New System.Windows.Forms.Label()
        SidrealRotPeriodLabel1 = New System.Windows.Forms.Label()
        AlbedoBLabel1 = New System.Windows.Forms.Label()
        AlbedoGLabel1 = New System.Windows.Forms.Label()
        AlbedoRLabel1 = New System.Windows.Forms.Label()
        SizeLabel1 = New System.Windows.Forms.Label()
        MassLabel2 = New System.Windows.Forms.Label()
        MeanLongitudeLabel2 = New System.Windows.Forms.Label()
        LongAscNodeLabel2 = New System.Windows.Forms.Label()
        LongPeriphelionLabel1 = New System.Windows.Forms.Label()
        EccentrictyLabel1 = New System.Windows.Forms.Label()
        InclinationLabel1 = New System.Windows.Forms.Label()
        SemiMajorAxisLabel1 = New System.Windows.Forms.Label()
        Moon_NameLabel = New System.Windows.Forms.Label()
        Moon_TypeLabel = New System.Windows.Forms.Label()
        Planet_IDXLabel = New System.Windows.Forms.Label()
        RingsULabel = New System.Windows.Forms.Label()
        RingsLLabel = New System.Windows.Forms.Label()
        NbrMoonsLabel = New System.Windows.Forms.Label()
        CloudMicrotextureAltULabel = New System.Windows.Forms.Label()
        CloudMicrotextureAltLLabel = New System.Windows.Forms.Label()
        CloudShadowDepthLabel = New System.Windows.Forms.Label()
        CloudRotPeriodLabel = New System.Windows.Forms.Label()
        CloudAltLabel = New System.Windows.Forms.Label()
        AtmHazeExtentLabel = New System.Windows.Forms.Label()
        AtmHazeDensLabel = New System.Windows.Forms.Label()
        AtmHazeColor_BLabel = New System.Windows.Forms.Label()
        AtmHazeColor_GLabel = New System.Windows.Forms.Label()
        AtmHazeColor_RLabel = New System.Windows.Forms.Label()
        AtmColor_BLabel = New System.Windows.Forms.Label()
        AtmColor_GLabel = New System.Windows.Forms.Label()
        AtmColor_RLabel = New System.Windows.Forms.Label()
        AtmHazeShiftLabel = New System.Windows.Forms.Label()
        AtmHorizonAltLabel = New System.Windows.Forms.Label()
        AtmAltLimitLabel = New System.Windows.Forms.Label()
        AtmGammaLabel = New System.Windows.Forms.Label()
        AtmGasConstantLabel = New System.Windows.Forms.Label()
        AtmDensity0Label = New System.Windows.Forms.Label()
        AtmPressure0Label = New System.Windows.Forms.Label()
        LANLabel1 = New System.Windows.Forms.Label()
        ObliquityLabel1 = New System.Windows.Forms.Label()
        SidrealRotPeriodLabel = New System.Windows.Forms.Label()
        AlbedoBLabel = New System.Windows.Forms.Label()
        AlbedoGLabel = New System.Windows.Forms.Label()
        AlbedoRLabel = New System.Windows.Forms.Label()
        SizeLabel = New System.Windows.Forms.Label()
        MassLabel1 = New System.Windows.Forms.Label()
        MeanLongitudeLabel1 = New System.Windows.Forms.Label()
        LongAscNodeLabel1 = New System.Windows.Forms.Label()
        LongPeriphelionLabel = New System.Windows.Forms.Label()
        InclinationLabel = New System.Windows.Forms.Label()
        EccentrictyLabel = New System.Windows.Forms.Label()
        SemiMajorAxisLabel = New System.Windows.Forms.Label()
        Planet_NameLabel = New System.Windows.Forms.Label()
        Planet_TypeLabel = New System.Windows.Forms.Label()
        System_NameLabel = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        NbrPlanetsLabel = New System.Windows.Forms.Label()
        LongAscNodeLabel = New System.Windows.Forms.Label()
        Star_ColorGLabel = New System.Windows.Forms.Label()
        Star_ColorBLabel = New System.Windows.Forms.Label()
        Star_ColorRLabel = New System.Windows.Forms.Label()
        RadiusLabel = New System.Windows.Forms.Label()
        MassLabel = New System.Windows.Forms.Label()
        Star_TypeLabel = New System.Windows.Forms.Label()
        Star_NameLabel = New System.Windows.Forms.Label()
        Star_CoordLabel = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.MoonsBox.SuspendLayout()
        Me.PlanetsBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AtmHorizonAltLabel1
        '
        AtmHorizonAltLabel1.AutoSize = True
        AtmHorizonAltLabel1.Location = New System.Drawing.Point(262, 84)
        AtmHorizonAltLabel1.Name = "AtmHorizonAltLabel1"
        AtmHorizonAltLabel1.Size = New System.Drawing.Size(82, 13)
        AtmHorizonAltLabel1.TabIndex = 81
        AtmHorizonAltLabel1.Text = "Atm Horizon Alt:"
        '
        'CloudMicrotextureAltULabel1
        '
        CloudMicrotextureAltULabel1.AutoSize = True
        CloudMicrotextureAltULabel1.Location = New System.Drawing.Point(220, 449)
        CloudMicrotextureAltULabel1.Name = "CloudMicrotextureAltULabel1"
        CloudMicrotextureAltULabel1.Size = New System.Drawing.Size(124, 13)
        CloudMicrotextureAltULabel1.TabIndex = 68
        CloudMicrotextureAltULabel1.Text = "Cloud Microtexture Alt U:"
        '
        'CloudMicrotextureAltLLabel1
        '
        CloudMicrotextureAltLLabel1.AutoSize = True
        CloudMicrotextureAltLLabel1.Location = New System.Drawing.Point(222, 423)
        CloudMicrotextureAltLLabel1.Name = "CloudMicrotextureAltLLabel1"
        CloudMicrotextureAltLLabel1.Size = New System.Drawing.Size(122, 13)
        CloudMicrotextureAltLLabel1.TabIndex = 66
        CloudMicrotextureAltLLabel1.Text = "Cloud Microtexture Alt L:"
        '
        'CloudShadowDepthLabel1
        '
        CloudShadowDepthLabel1.AutoSize = True
        CloudShadowDepthLabel1.Location = New System.Drawing.Point(233, 397)
        CloudShadowDepthLabel1.Name = "CloudShadowDepthLabel1"
        CloudShadowDepthLabel1.Size = New System.Drawing.Size(111, 13)
        CloudShadowDepthLabel1.TabIndex = 64
        CloudShadowDepthLabel1.Text = "Cloud Shadow Depth:"
        '
        'CloudRotPeriodLabel1
        '
        CloudRotPeriodLabel1.AutoSize = True
        CloudRotPeriodLabel1.Location = New System.Drawing.Point(254, 371)
        CloudRotPeriodLabel1.Name = "CloudRotPeriodLabel1"
        CloudRotPeriodLabel1.Size = New System.Drawing.Size(90, 13)
        CloudRotPeriodLabel1.TabIndex = 62
        CloudRotPeriodLabel1.Text = "Cloud Rot Period:"
        '
        'CloudAltLabel1
        '
        CloudAltLabel1.AutoSize = True
        CloudAltLabel1.Location = New System.Drawing.Point(292, 345)
        CloudAltLabel1.Name = "CloudAltLabel1"
        CloudAltLabel1.Size = New System.Drawing.Size(52, 13)
        CloudAltLabel1.TabIndex = 60
        CloudAltLabel1.Text = "Cloud Alt:"
        '
        'AtmHazeColor_BLabel1
        '
        AtmHazeColor_BLabel1.AutoSize = True
        AtmHazeColor_BLabel1.Location = New System.Drawing.Point(251, 319)
        AtmHazeColor_BLabel1.Name = "AtmHazeColor_BLabel1"
        AtmHazeColor_BLabel1.Size = New System.Drawing.Size(93, 13)
        AtmHazeColor_BLabel1.TabIndex = 58
        AtmHazeColor_BLabel1.Text = "Atm Haze Color B:"
        '
        'AtmHazeColor_GLabel1
        '
        AtmHazeColor_GLabel1.AutoSize = True
        AtmHazeColor_GLabel1.Location = New System.Drawing.Point(250, 293)
        AtmHazeColor_GLabel1.Name = "AtmHazeColor_GLabel1"
        AtmHazeColor_GLabel1.Size = New System.Drawing.Size(94, 13)
        AtmHazeColor_GLabel1.TabIndex = 56
        AtmHazeColor_GLabel1.Text = "Atm Haze Color G:"
        '
        'AtmHazeColor_RLabel1
        '
        AtmHazeColor_RLabel1.AutoSize = True
        AtmHazeColor_RLabel1.Location = New System.Drawing.Point(250, 267)
        AtmHazeColor_RLabel1.Name = "AtmHazeColor_RLabel1"
        AtmHazeColor_RLabel1.Size = New System.Drawing.Size(94, 13)
        AtmHazeColor_RLabel1.TabIndex = 54
        AtmHazeColor_RLabel1.Text = "Atm Haze Color R:"
        '
        'AtmColor_BLabel1
        '
        AtmColor_BLabel1.AutoSize = True
        AtmColor_BLabel1.Location = New System.Drawing.Point(279, 241)
        AtmColor_BLabel1.Name = "AtmColor_BLabel1"
        AtmColor_BLabel1.Size = New System.Drawing.Size(65, 13)
        AtmColor_BLabel1.TabIndex = 52
        AtmColor_BLabel1.Text = "Atm Color B:"
        '
        'AtmColor_GLabel1
        '
        AtmColor_GLabel1.AutoSize = True
        AtmColor_GLabel1.Location = New System.Drawing.Point(278, 214)
        AtmColor_GLabel1.Name = "AtmColor_GLabel1"
        AtmColor_GLabel1.Size = New System.Drawing.Size(66, 13)
        AtmColor_GLabel1.TabIndex = 50
        AtmColor_GLabel1.Text = "Atm Color G:"
        '
        'AtmColor_RLabel1
        '
        AtmColor_RLabel1.AutoSize = True
        AtmColor_RLabel1.Location = New System.Drawing.Point(278, 188)
        AtmColor_RLabel1.Name = "AtmColor_RLabel1"
        AtmColor_RLabel1.Size = New System.Drawing.Size(66, 13)
        AtmColor_RLabel1.TabIndex = 48
        AtmColor_RLabel1.Text = "Atm Color R:"
        '
        'AtmHazeShiftLabel1
        '
        AtmHazeShiftLabel1.AutoSize = True
        AtmHazeShiftLabel1.Location = New System.Drawing.Point(264, 162)
        AtmHazeShiftLabel1.Name = "AtmHazeShiftLabel1"
        AtmHazeShiftLabel1.Size = New System.Drawing.Size(80, 13)
        AtmHazeShiftLabel1.TabIndex = 46
        AtmHazeShiftLabel1.Text = "Atm Haze Shift:"
        '
        'AtmHazeDenLabel
        '
        AtmHazeDenLabel.AutoSize = True
        AtmHazeDenLabel.Location = New System.Drawing.Point(265, 136)
        AtmHazeDenLabel.Name = "AtmHazeDenLabel"
        AtmHazeDenLabel.Size = New System.Drawing.Size(79, 13)
        AtmHazeDenLabel.TabIndex = 44
        AtmHazeDenLabel.Text = "Atm Haze Den:"
        '
        'AtmHazeExtentLabel1
        '
        AtmHazeExtentLabel1.AutoSize = True
        AtmHazeExtentLabel1.Location = New System.Drawing.Point(255, 110)
        AtmHazeExtentLabel1.Name = "AtmHazeExtentLabel1"
        AtmHazeExtentLabel1.Size = New System.Drawing.Size(89, 13)
        AtmHazeExtentLabel1.TabIndex = 42
        AtmHazeExtentLabel1.Text = "Atm Haze Extent:"
        '
        'AtmAltLimitLabel1
        '
        AtmAltLimitLabel1.AutoSize = True
        AtmAltLimitLabel1.Location = New System.Drawing.Point(277, 58)
        AtmAltLimitLabel1.Name = "AtmAltLimitLabel1"
        AtmAltLimitLabel1.Size = New System.Drawing.Size(67, 13)
        AtmAltLimitLabel1.TabIndex = 40
        AtmAltLimitLabel1.Text = "Atm Alt Limit:"
        '
        'AtmGammaLabel1
        '
        AtmGammaLabel1.AutoSize = True
        AtmGammaLabel1.Location = New System.Drawing.Point(41, 553)
        AtmGammaLabel1.Name = "AtmGammaLabel1"
        AtmGammaLabel1.Size = New System.Drawing.Size(67, 13)
        AtmGammaLabel1.TabIndex = 38
        AtmGammaLabel1.Text = "Atm Gamma:"
        '
        'AtmGasConstantLabel1
        '
        AtmGasConstantLabel1.AutoSize = True
        AtmGasConstantLabel1.Location = New System.Drawing.Point(13, 527)
        AtmGasConstantLabel1.Name = "AtmGasConstantLabel1"
        AtmGasConstantLabel1.Size = New System.Drawing.Size(95, 13)
        AtmGasConstantLabel1.TabIndex = 36
        AtmGasConstantLabel1.Text = "Atm Gas Constant:"
        '
        'AtmDensity0Label1
        '
        AtmDensity0Label1.AutoSize = True
        AtmDensity0Label1.Location = New System.Drawing.Point(36, 501)
        AtmDensity0Label1.Name = "AtmDensity0Label1"
        AtmDensity0Label1.Size = New System.Drawing.Size(72, 13)
        AtmDensity0Label1.TabIndex = 34
        AtmDensity0Label1.Text = "Atm Density0:"
        '
        'AtmPressure0Label1
        '
        AtmPressure0Label1.AutoSize = True
        AtmPressure0Label1.Location = New System.Drawing.Point(30, 475)
        AtmPressure0Label1.Name = "AtmPressure0Label1"
        AtmPressure0Label1.Size = New System.Drawing.Size(78, 13)
        AtmPressure0Label1.TabIndex = 32
        AtmPressure0Label1.Text = "Atm Pressure0:"
        '
        'LANLabel2
        '
        LANLabel2.AutoSize = True
        LANLabel2.Location = New System.Drawing.Point(77, 449)
        LANLabel2.Name = "LANLabel2"
        LANLabel2.Size = New System.Drawing.Size(31, 13)
        LANLabel2.TabIndex = 30
        LANLabel2.Text = "LAN:"
        '
        'ObliquityLabel2
        '
        ObliquityLabel2.AutoSize = True
        ObliquityLabel2.Location = New System.Drawing.Point(58, 423)
        ObliquityLabel2.Name = "ObliquityLabel2"
        ObliquityLabel2.Size = New System.Drawing.Size(50, 13)
        ObliquityLabel2.TabIndex = 28
        ObliquityLabel2.Text = "Obliquity:"
        '
        'SidrealRotPeriodLabel1
        '
        SidrealRotPeriodLabel1.AutoSize = True
        SidrealRotPeriodLabel1.Location = New System.Drawing.Point(13, 397)
        SidrealRotPeriodLabel1.Name = "SidrealRotPeriodLabel1"
        SidrealRotPeriodLabel1.Size = New System.Drawing.Size(95, 13)
        SidrealRotPeriodLabel1.TabIndex = 26
        SidrealRotPeriodLabel1.Text = "Sidreal Rot Period:"
        '
        'AlbedoBLabel1
        '
        AlbedoBLabel1.AutoSize = True
        AlbedoBLabel1.Location = New System.Drawing.Point(55, 371)
        AlbedoBLabel1.Name = "AlbedoBLabel1"
        AlbedoBLabel1.Size = New System.Drawing.Size(53, 13)
        AlbedoBLabel1.TabIndex = 24
        AlbedoBLabel1.Text = "Albedo B:"
        '
        'AlbedoGLabel1
        '
        AlbedoGLabel1.AutoSize = True
        AlbedoGLabel1.Location = New System.Drawing.Point(54, 345)
        AlbedoGLabel1.Name = "AlbedoGLabel1"
        AlbedoGLabel1.Size = New System.Drawing.Size(54, 13)
        AlbedoGLabel1.TabIndex = 22
        AlbedoGLabel1.Text = "Albedo G:"
        '
        'AlbedoRLabel1
        '
        AlbedoRLabel1.AutoSize = True
        AlbedoRLabel1.Location = New System.Drawing.Point(54, 319)
        AlbedoRLabel1.Name = "AlbedoRLabel1"
        AlbedoRLabel1.Size = New System.Drawing.Size(54, 13)
        AlbedoRLabel1.TabIndex = 20
        AlbedoRLabel1.Text = "Albedo R:"
        '
        'SizeLabel1
        '
        SizeLabel1.AutoSize = True
        SizeLabel1.Location = New System.Drawing.Point(78, 293)
        SizeLabel1.Name = "SizeLabel1"
        SizeLabel1.Size = New System.Drawing.Size(30, 13)
        SizeLabel1.TabIndex = 18
        SizeLabel1.Text = "Size:"
        '
        'MassLabel2
        '
        MassLabel2.AutoSize = True
        MassLabel2.Location = New System.Drawing.Point(73, 267)
        MassLabel2.Name = "MassLabel2"
        MassLabel2.Size = New System.Drawing.Size(35, 13)
        MassLabel2.TabIndex = 16
        MassLabel2.Text = "Mass:"
        '
        'MeanLongitudeLabel2
        '
        MeanLongitudeLabel2.AutoSize = True
        MeanLongitudeLabel2.Location = New System.Drawing.Point(21, 241)
        MeanLongitudeLabel2.Name = "MeanLongitudeLabel2"
        MeanLongitudeLabel2.Size = New System.Drawing.Size(87, 13)
        MeanLongitudeLabel2.TabIndex = 14
        MeanLongitudeLabel2.Text = "Mean Longitude:"
        '
        'LongAscNodeLabel2
        '
        LongAscNodeLabel2.AutoSize = True
        LongAscNodeLabel2.Location = New System.Drawing.Point(24, 215)
        LongAscNodeLabel2.Name = "LongAscNodeLabel2"
        LongAscNodeLabel2.Size = New System.Drawing.Size(84, 13)
        LongAscNodeLabel2.TabIndex = 12
        LongAscNodeLabel2.Text = "Long Asc Node:"
        '
        'LongPeriphelionLabel1
        '
        LongPeriphelionLabel1.AutoSize = True
        LongPeriphelionLabel1.Location = New System.Drawing.Point(19, 189)
        LongPeriphelionLabel1.Name = "LongPeriphelionLabel1"
        LongPeriphelionLabel1.Size = New System.Drawing.Size(89, 13)
        LongPeriphelionLabel1.TabIndex = 10
        LongPeriphelionLabel1.Text = "Long Periphelion:"
        '
        'EccentrictyLabel1
        '
        EccentrictyLabel1.AutoSize = True
        EccentrictyLabel1.Location = New System.Drawing.Point(45, 163)
        EccentrictyLabel1.Name = "EccentrictyLabel1"
        EccentrictyLabel1.Size = New System.Drawing.Size(63, 13)
        EccentrictyLabel1.TabIndex = 8
        EccentrictyLabel1.Text = "Eccentricty:"
        '
        'InclinationLabel1
        '
        InclinationLabel1.AutoSize = True
        InclinationLabel1.Location = New System.Drawing.Point(50, 137)
        InclinationLabel1.Name = "InclinationLabel1"
        InclinationLabel1.Size = New System.Drawing.Size(58, 13)
        InclinationLabel1.TabIndex = 6
        InclinationLabel1.Text = "Inclination:"
        '
        'SemiMajorAxisLabel1
        '
        SemiMajorAxisLabel1.AutoSize = True
        SemiMajorAxisLabel1.Location = New System.Drawing.Point(24, 111)
        SemiMajorAxisLabel1.Name = "SemiMajorAxisLabel1"
        SemiMajorAxisLabel1.Size = New System.Drawing.Size(84, 13)
        SemiMajorAxisLabel1.TabIndex = 4
        SemiMajorAxisLabel1.Text = "Semi Major Axis:"
        '
        'Moon_NameLabel
        '
        Moon_NameLabel.AutoSize = True
        Moon_NameLabel.Location = New System.Drawing.Point(40, 85)
        Moon_NameLabel.Name = "Moon_NameLabel"
        Moon_NameLabel.Size = New System.Drawing.Size(68, 13)
        Moon_NameLabel.TabIndex = 2
        Moon_NameLabel.Text = "Moon Name:"
        '
        'Moon_TypeLabel
        '
        Moon_TypeLabel.AutoSize = True
        Moon_TypeLabel.Location = New System.Drawing.Point(44, 58)
        Moon_TypeLabel.Name = "Moon_TypeLabel"
        Moon_TypeLabel.Size = New System.Drawing.Size(64, 13)
        Moon_TypeLabel.TabIndex = 0
        Moon_TypeLabel.Text = "Moon Type:"
        '
        'Planet_IDXLabel
        '
        Planet_IDXLabel.AutoSize = True
        Planet_IDXLabel.Location = New System.Drawing.Point(272, 551)
        Planet_IDXLabel.Name = "Planet_IDXLabel"
        Planet_IDXLabel.Size = New System.Drawing.Size(61, 13)
        Planet_IDXLabel.TabIndex = 82
        Planet_IDXLabel.Text = "Planet IDX:"
        '
        'RingsULabel
        '
        RingsULabel.AutoSize = True
        RingsULabel.Location = New System.Drawing.Point(285, 525)
        RingsULabel.Name = "RingsULabel"
        RingsULabel.Size = New System.Drawing.Size(48, 13)
        RingsULabel.TabIndex = 76
        RingsULabel.Text = "Rings U:"
        '
        'RingsLLabel
        '
        RingsLLabel.AutoSize = True
        RingsLLabel.Location = New System.Drawing.Point(287, 499)
        RingsLLabel.Name = "RingsLLabel"
        RingsLLabel.Size = New System.Drawing.Size(46, 13)
        RingsLLabel.TabIndex = 74
        RingsLLabel.Text = "Rings L:"
        '
        'NbrMoonsLabel
        '
        NbrMoonsLabel.AutoSize = True
        NbrMoonsLabel.Location = New System.Drawing.Point(271, 473)
        NbrMoonsLabel.Name = "NbrMoonsLabel"
        NbrMoonsLabel.Size = New System.Drawing.Size(62, 13)
        NbrMoonsLabel.TabIndex = 72
        NbrMoonsLabel.Text = "Nbr Moons:"
        '
        'CloudMicrotextureAltULabel
        '
        CloudMicrotextureAltULabel.AutoSize = True
        CloudMicrotextureAltULabel.Location = New System.Drawing.Point(209, 446)
        CloudMicrotextureAltULabel.Name = "CloudMicrotextureAltULabel"
        CloudMicrotextureAltULabel.Size = New System.Drawing.Size(124, 13)
        CloudMicrotextureAltULabel.TabIndex = 70
        CloudMicrotextureAltULabel.Text = "Cloud Microtexture Alt U:"
        '
        'CloudMicrotextureAltLLabel
        '
        CloudMicrotextureAltLLabel.AutoSize = True
        CloudMicrotextureAltLLabel.Location = New System.Drawing.Point(211, 423)
        CloudMicrotextureAltLLabel.Name = "CloudMicrotextureAltLLabel"
        CloudMicrotextureAltLLabel.Size = New System.Drawing.Size(122, 13)
        CloudMicrotextureAltLLabel.TabIndex = 68
        CloudMicrotextureAltLLabel.Text = "Cloud Microtexture Alt L:"
        '
        'CloudShadowDepthLabel
        '
        CloudShadowDepthLabel.AutoSize = True
        CloudShadowDepthLabel.Location = New System.Drawing.Point(222, 397)
        CloudShadowDepthLabel.Name = "CloudShadowDepthLabel"
        CloudShadowDepthLabel.Size = New System.Drawing.Size(111, 13)
        CloudShadowDepthLabel.TabIndex = 66
        CloudShadowDepthLabel.Text = "Cloud Shadow Depth:"
        '
        'CloudRotPeriodLabel
        '
        CloudRotPeriodLabel.AutoSize = True
        CloudRotPeriodLabel.Location = New System.Drawing.Point(243, 371)
        CloudRotPeriodLabel.Name = "CloudRotPeriodLabel"
        CloudRotPeriodLabel.Size = New System.Drawing.Size(90, 13)
        CloudRotPeriodLabel.TabIndex = 64
        CloudRotPeriodLabel.Text = "Cloud Rot Period:"
        '
        'CloudAltLabel
        '
        CloudAltLabel.AutoSize = True
        CloudAltLabel.Location = New System.Drawing.Point(281, 345)
        CloudAltLabel.Name = "CloudAltLabel"
        CloudAltLabel.Size = New System.Drawing.Size(52, 13)
        CloudAltLabel.TabIndex = 62
        CloudAltLabel.Text = "Cloud Alt:"
        '
        'AtmHazeExtentLabel
        '
        AtmHazeExtentLabel.AutoSize = True
        AtmHazeExtentLabel.Location = New System.Drawing.Point(244, 319)
        AtmHazeExtentLabel.Name = "AtmHazeExtentLabel"
        AtmHazeExtentLabel.Size = New System.Drawing.Size(89, 13)
        AtmHazeExtentLabel.TabIndex = 60
        AtmHazeExtentLabel.Text = "Atm Haze Extent:"
        '
        'AtmHazeDensLabel
        '
        AtmHazeDensLabel.AutoSize = True
        AtmHazeDensLabel.Location = New System.Drawing.Point(249, 293)
        AtmHazeDensLabel.Name = "AtmHazeDensLabel"
        AtmHazeDensLabel.Size = New System.Drawing.Size(84, 13)
        AtmHazeDensLabel.TabIndex = 58
        AtmHazeDensLabel.Text = "Atm Haze Dens:"
        '
        'AtmHazeColor_BLabel
        '
        AtmHazeColor_BLabel.AutoSize = True
        AtmHazeColor_BLabel.Location = New System.Drawing.Point(240, 267)
        AtmHazeColor_BLabel.Name = "AtmHazeColor_BLabel"
        AtmHazeColor_BLabel.Size = New System.Drawing.Size(93, 13)
        AtmHazeColor_BLabel.TabIndex = 56
        AtmHazeColor_BLabel.Text = "Atm Haze Color B:"
        '
        'AtmHazeColor_GLabel
        '
        AtmHazeColor_GLabel.AutoSize = True
        AtmHazeColor_GLabel.Location = New System.Drawing.Point(239, 241)
        AtmHazeColor_GLabel.Name = "AtmHazeColor_GLabel"
        AtmHazeColor_GLabel.Size = New System.Drawing.Size(94, 13)
        AtmHazeColor_GLabel.TabIndex = 54
        AtmHazeColor_GLabel.Text = "Atm Haze Color G:"
        '
        'AtmHazeColor_RLabel
        '
        AtmHazeColor_RLabel.AutoSize = True
        AtmHazeColor_RLabel.Location = New System.Drawing.Point(239, 215)
        AtmHazeColor_RLabel.Name = "AtmHazeColor_RLabel"
        AtmHazeColor_RLabel.Size = New System.Drawing.Size(94, 13)
        AtmHazeColor_RLabel.TabIndex = 52
        AtmHazeColor_RLabel.Text = "Atm Haze Color R:"
        '
        'AtmColor_BLabel
        '
        AtmColor_BLabel.AutoSize = True
        AtmColor_BLabel.Location = New System.Drawing.Point(268, 189)
        AtmColor_BLabel.Name = "AtmColor_BLabel"
        AtmColor_BLabel.Size = New System.Drawing.Size(65, 13)
        AtmColor_BLabel.TabIndex = 50
        AtmColor_BLabel.Text = "Atm Color B:"
        '
        'AtmColor_GLabel
        '
        AtmColor_GLabel.AutoSize = True
        AtmColor_GLabel.Location = New System.Drawing.Point(267, 163)
        AtmColor_GLabel.Name = "AtmColor_GLabel"
        AtmColor_GLabel.Size = New System.Drawing.Size(66, 13)
        AtmColor_GLabel.TabIndex = 48
        AtmColor_GLabel.Text = "Atm Color G:"
        '
        'AtmColor_RLabel
        '
        AtmColor_RLabel.AutoSize = True
        AtmColor_RLabel.Location = New System.Drawing.Point(267, 137)
        AtmColor_RLabel.Name = "AtmColor_RLabel"
        AtmColor_RLabel.Size = New System.Drawing.Size(66, 13)
        AtmColor_RLabel.TabIndex = 46
        AtmColor_RLabel.Text = "Atm Color R:"
        '
        'AtmHazeShiftLabel
        '
        AtmHazeShiftLabel.AutoSize = True
        AtmHazeShiftLabel.Location = New System.Drawing.Point(253, 111)
        AtmHazeShiftLabel.Name = "AtmHazeShiftLabel"
        AtmHazeShiftLabel.Size = New System.Drawing.Size(80, 13)
        AtmHazeShiftLabel.TabIndex = 44
        AtmHazeShiftLabel.Text = "Atm Haze Shift:"
        '
        'AtmHorizonAltLabel
        '
        AtmHorizonAltLabel.AutoSize = True
        AtmHorizonAltLabel.Location = New System.Drawing.Point(251, 85)
        AtmHorizonAltLabel.Name = "AtmHorizonAltLabel"
        AtmHorizonAltLabel.Size = New System.Drawing.Size(82, 13)
        AtmHorizonAltLabel.TabIndex = 42
        AtmHorizonAltLabel.Text = "Atm Horizon Alt:"
        '
        'AtmAltLimitLabel
        '
        AtmAltLimitLabel.AutoSize = True
        AtmAltLimitLabel.Location = New System.Drawing.Point(266, 58)
        AtmAltLimitLabel.Name = "AtmAltLimitLabel"
        AtmAltLimitLabel.Size = New System.Drawing.Size(67, 13)
        AtmAltLimitLabel.TabIndex = 40
        AtmAltLimitLabel.Text = "Atm Alt Limit:"
        '
        'AtmGammaLabel
        '
        AtmGammaLabel.AutoSize = True
        AtmGammaLabel.Location = New System.Drawing.Point(32, 553)
        AtmGammaLabel.Name = "AtmGammaLabel"
        AtmGammaLabel.Size = New System.Drawing.Size(67, 13)
        AtmGammaLabel.TabIndex = 38
        AtmGammaLabel.Text = "Atm Gamma:"
        '
        'AtmGasConstantLabel
        '
        AtmGasConstantLabel.AutoSize = True
        AtmGasConstantLabel.Location = New System.Drawing.Point(4, 527)
        AtmGasConstantLabel.Name = "AtmGasConstantLabel"
        AtmGasConstantLabel.Size = New System.Drawing.Size(95, 13)
        AtmGasConstantLabel.TabIndex = 36
        AtmGasConstantLabel.Text = "Atm Gas Constant:"
        '
        'AtmDensity0Label
        '
        AtmDensity0Label.AutoSize = True
        AtmDensity0Label.Location = New System.Drawing.Point(27, 501)
        AtmDensity0Label.Name = "AtmDensity0Label"
        AtmDensity0Label.Size = New System.Drawing.Size(72, 13)
        AtmDensity0Label.TabIndex = 34
        AtmDensity0Label.Text = "Atm Density0:"
        '
        'AtmPressure0Label
        '
        AtmPressure0Label.AutoSize = True
        AtmPressure0Label.Location = New System.Drawing.Point(21, 475)
        AtmPressure0Label.Name = "AtmPressure0Label"
        AtmPressure0Label.Size = New System.Drawing.Size(78, 13)
        AtmPressure0Label.TabIndex = 32
        AtmPressure0Label.Text = "Atm Pressure0:"
        '
        'LANLabel1
        '
        LANLabel1.AutoSize = True
        LANLabel1.Location = New System.Drawing.Point(68, 449)
        LANLabel1.Name = "LANLabel1"
        LANLabel1.Size = New System.Drawing.Size(31, 13)
        LANLabel1.TabIndex = 30
        LANLabel1.Text = "LAN:"
        '
        'ObliquityLabel1
        '
        ObliquityLabel1.AutoSize = True
        ObliquityLabel1.Location = New System.Drawing.Point(49, 423)
        ObliquityLabel1.Name = "ObliquityLabel1"
        ObliquityLabel1.Size = New System.Drawing.Size(50, 13)
        ObliquityLabel1.TabIndex = 28
        ObliquityLabel1.Text = "Obliquity:"
        '
        'SidrealRotPeriodLabel
        '
        SidrealRotPeriodLabel.AutoSize = True
        SidrealRotPeriodLabel.Location = New System.Drawing.Point(4, 397)
        SidrealRotPeriodLabel.Name = "SidrealRotPeriodLabel"
        SidrealRotPeriodLabel.Size = New System.Drawing.Size(95, 13)
        SidrealRotPeriodLabel.TabIndex = 26
        SidrealRotPeriodLabel.Text = "Sidreal Rot Period:"
        '
        'AlbedoBLabel
        '
        AlbedoBLabel.AutoSize = True
        AlbedoBLabel.Location = New System.Drawing.Point(46, 371)
        AlbedoBLabel.Name = "AlbedoBLabel"
        AlbedoBLabel.Size = New System.Drawing.Size(53, 13)
        AlbedoBLabel.TabIndex = 24
        AlbedoBLabel.Text = "Albedo B:"
        '
        'AlbedoGLabel
        '
        AlbedoGLabel.AutoSize = True
        AlbedoGLabel.Location = New System.Drawing.Point(45, 345)
        AlbedoGLabel.Name = "AlbedoGLabel"
        AlbedoGLabel.Size = New System.Drawing.Size(54, 13)
        AlbedoGLabel.TabIndex = 22
        AlbedoGLabel.Text = "Albedo G:"
        '
        'AlbedoRLabel
        '
        AlbedoRLabel.AutoSize = True
        AlbedoRLabel.Location = New System.Drawing.Point(45, 319)
        AlbedoRLabel.Name = "AlbedoRLabel"
        AlbedoRLabel.Size = New System.Drawing.Size(54, 13)
        AlbedoRLabel.TabIndex = 20
        AlbedoRLabel.Text = "Albedo R:"
        '
        'SizeLabel
        '
        SizeLabel.AutoSize = True
        SizeLabel.Location = New System.Drawing.Point(69, 293)
        SizeLabel.Name = "SizeLabel"
        SizeLabel.Size = New System.Drawing.Size(30, 13)
        SizeLabel.TabIndex = 18
        SizeLabel.Text = "Size:"
        '
        'MassLabel1
        '
        MassLabel1.AutoSize = True
        MassLabel1.Location = New System.Drawing.Point(64, 267)
        MassLabel1.Name = "MassLabel1"
        MassLabel1.Size = New System.Drawing.Size(35, 13)
        MassLabel1.TabIndex = 16
        MassLabel1.Text = "Mass:"
        '
        'MeanLongitudeLabel1
        '
        MeanLongitudeLabel1.AutoSize = True
        MeanLongitudeLabel1.Location = New System.Drawing.Point(12, 241)
        MeanLongitudeLabel1.Name = "MeanLongitudeLabel1"
        MeanLongitudeLabel1.Size = New System.Drawing.Size(87, 13)
        MeanLongitudeLabel1.TabIndex = 14
        MeanLongitudeLabel1.Text = "Mean Longitude:"
        '
        'LongAscNodeLabel1
        '
        LongAscNodeLabel1.AutoSize = True
        LongAscNodeLabel1.Location = New System.Drawing.Point(15, 215)
        LongAscNodeLabel1.Name = "LongAscNodeLabel1"
        LongAscNodeLabel1.Size = New System.Drawing.Size(84, 13)
        LongAscNodeLabel1.TabIndex = 12
        LongAscNodeLabel1.Text = "Long Asc Node:"
        '
        'LongPeriphelionLabel
        '
        LongPeriphelionLabel.AutoSize = True
        LongPeriphelionLabel.Location = New System.Drawing.Point(10, 189)
        LongPeriphelionLabel.Name = "LongPeriphelionLabel"
        LongPeriphelionLabel.Size = New System.Drawing.Size(89, 13)
        LongPeriphelionLabel.TabIndex = 10
        LongPeriphelionLabel.Text = "Long Periphelion:"
        '
        'InclinationLabel
        '
        InclinationLabel.AutoSize = True
        InclinationLabel.Location = New System.Drawing.Point(41, 162)
        InclinationLabel.Name = "InclinationLabel"
        InclinationLabel.Size = New System.Drawing.Size(58, 13)
        InclinationLabel.TabIndex = 8
        InclinationLabel.Text = "Inclination:"
        '
        'EccentrictyLabel
        '
        EccentrictyLabel.AutoSize = True
        EccentrictyLabel.Location = New System.Drawing.Point(36, 136)
        EccentrictyLabel.Name = "EccentrictyLabel"
        EccentrictyLabel.Size = New System.Drawing.Size(63, 13)
        EccentrictyLabel.TabIndex = 6
        EccentrictyLabel.Text = "Eccentricty:"
        '
        'SemiMajorAxisLabel
        '
        SemiMajorAxisLabel.AutoSize = True
        SemiMajorAxisLabel.Location = New System.Drawing.Point(15, 110)
        SemiMajorAxisLabel.Name = "SemiMajorAxisLabel"
        SemiMajorAxisLabel.Size = New System.Drawing.Size(84, 13)
        SemiMajorAxisLabel.TabIndex = 4
        SemiMajorAxisLabel.Text = "Semi Major Axis:"
        '
        'Planet_NameLabel
        '
        Planet_NameLabel.AutoSize = True
        Planet_NameLabel.Location = New System.Drawing.Point(28, 84)
        Planet_NameLabel.Name = "Planet_NameLabel"
        Planet_NameLabel.Size = New System.Drawing.Size(71, 13)
        Planet_NameLabel.TabIndex = 2
        Planet_NameLabel.Text = "Planet Name:"
        '
        'Planet_TypeLabel
        '
        Planet_TypeLabel.AutoSize = True
        Planet_TypeLabel.Location = New System.Drawing.Point(32, 58)
        Planet_TypeLabel.Name = "Planet_TypeLabel"
        Planet_TypeLabel.Size = New System.Drawing.Size(67, 13)
        Planet_TypeLabel.TabIndex = 0
        Planet_TypeLabel.Text = "Planet Type:"
        '
        'System_NameLabel
        '
        System_NameLabel.AutoSize = True
        System_NameLabel.Location = New System.Drawing.Point(8, 55)
        System_NameLabel.Name = "System_NameLabel"
        System_NameLabel.Size = New System.Drawing.Size(75, 13)
        System_NameLabel.TabIndex = 38
        System_NameLabel.Text = "System Name:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(23, 110)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(66, 13)
        Label13.TabIndex = 38
        Label13.Text = "Stellar Type:"
        '
        'NbrPlanetsLabel
        '
        NbrPlanetsLabel.AutoSize = True
        NbrPlanetsLabel.Location = New System.Drawing.Point(22, 319)
        NbrPlanetsLabel.Name = "NbrPlanetsLabel"
        NbrPlanetsLabel.Size = New System.Drawing.Size(65, 13)
        NbrPlanetsLabel.TabIndex = 30
        NbrPlanetsLabel.Text = "Nbr Planets:"
        '
        'LongAscNodeLabel
        '
        LongAscNodeLabel.AutoSize = True
        LongAscNodeLabel.Location = New System.Drawing.Point(3, 293)
        LongAscNodeLabel.Name = "LongAscNodeLabel"
        LongAscNodeLabel.Size = New System.Drawing.Size(84, 13)
        LongAscNodeLabel.TabIndex = 18
        LongAscNodeLabel.Text = "Long Asc Node:"
        '
        'Star_ColorGLabel
        '
        Star_ColorGLabel.AutoSize = True
        Star_ColorGLabel.Location = New System.Drawing.Point(20, 267)
        Star_ColorGLabel.Name = "Star_ColorGLabel"
        Star_ColorGLabel.Size = New System.Drawing.Size(67, 13)
        Star_ColorGLabel.TabIndex = 16
        Star_ColorGLabel.Text = "Star Color G:"
        '
        'Star_ColorBLabel
        '
        Star_ColorBLabel.AutoSize = True
        Star_ColorBLabel.Location = New System.Drawing.Point(21, 241)
        Star_ColorBLabel.Name = "Star_ColorBLabel"
        Star_ColorBLabel.Size = New System.Drawing.Size(66, 13)
        Star_ColorBLabel.TabIndex = 14
        Star_ColorBLabel.Text = "Star Color B:"
        '
        'Star_ColorRLabel
        '
        Star_ColorRLabel.AutoSize = True
        Star_ColorRLabel.Location = New System.Drawing.Point(20, 215)
        Star_ColorRLabel.Name = "Star_ColorRLabel"
        Star_ColorRLabel.Size = New System.Drawing.Size(67, 13)
        Star_ColorRLabel.TabIndex = 12
        Star_ColorRLabel.Text = "Star Color R:"
        '
        'RadiusLabel
        '
        RadiusLabel.AutoSize = True
        RadiusLabel.Location = New System.Drawing.Point(44, 188)
        RadiusLabel.Name = "RadiusLabel"
        RadiusLabel.Size = New System.Drawing.Size(43, 13)
        RadiusLabel.TabIndex = 10
        RadiusLabel.Text = "Radius:"
        '
        'MassLabel
        '
        MassLabel.AutoSize = True
        MassLabel.Location = New System.Drawing.Point(52, 162)
        MassLabel.Name = "MassLabel"
        MassLabel.Size = New System.Drawing.Size(35, 13)
        MassLabel.TabIndex = 8
        MassLabel.Text = "Mass:"
        '
        'Star_TypeLabel
        '
        Star_TypeLabel.AutoSize = True
        Star_TypeLabel.Location = New System.Drawing.Point(31, 136)
        Star_TypeLabel.Name = "Star_TypeLabel"
        Star_TypeLabel.Size = New System.Drawing.Size(56, 13)
        Star_TypeLabel.TabIndex = 6
        Star_TypeLabel.Text = "Star Type:"
        '
        'Star_NameLabel
        '
        Star_NameLabel.AutoSize = True
        Star_NameLabel.Location = New System.Drawing.Point(27, 84)
        Star_NameLabel.Name = "Star_NameLabel"
        Star_NameLabel.Size = New System.Drawing.Size(60, 13)
        Star_NameLabel.TabIndex = 2
        Star_NameLabel.Text = "Star Name:"
        '
        'Star_CoordLabel
        '
        Star_CoordLabel.AutoSize = True
        Star_CoordLabel.Location = New System.Drawing.Point(27, 26)
        Star_CoordLabel.Name = "Star_CoordLabel"
        Star_CoordLabel.Size = New System.Drawing.Size(60, 13)
        Star_CoordLabel.TabIndex = 0
        Star_CoordLabel.Text = "Star Coord:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1116, 731)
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
        'PrintConf
        '
        Me.PrintConf.Location = New System.Drawing.Point(94, 177)
        Me.PrintConf.Name = "PrintConf"
        Me.PrintConf.Size = New System.Drawing.Size(98, 23)
        Me.PrintConf.TabIndex = 44
        Me.PrintConf.Text = "Create Cnf Files"
        Me.PrintConf.UseVisualStyleBackColor = True
        Me.PrintConf.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(52, 256)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(194, 13)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "Just closing will not save curent records"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.TextBox4)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.StarType)
        Me.GroupBox4.Controls.Add(Me.StellarType)
        Me.GroupBox4.Controls.Add(Me.StarName)
        Me.GroupBox4.Controls.Add(Me.StarCoord)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(25, 61)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(251, 108)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select By"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(146, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(89, 13)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Range to search "
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(148, 31)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(101, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 13)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Select By"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(195, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Star Type"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(126, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Stellar Type"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(63, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Star Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Star Coord"
        '
        'StarType
        '
        Me.StarType.Cursor = System.Windows.Forms.Cursors.Default
        Me.StarType.Location = New System.Drawing.Point(207, 64)
        Me.StarType.Name = "StarType"
        Me.StarType.Size = New System.Drawing.Size(22, 23)
        Me.StarType.TabIndex = 5
        Me.StarType.Text = "        CType(Me.SearchStarsDataSet, System.ComponentModel.ISupportInitialize)." &
    "BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize)" &
    ".BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.StarType.UseVisualStyleBackColor = True
        '
        'StellarType
        '
        Me.StellarType.Location = New System.Drawing.Point(145, 64)
        Me.StellarType.Name = "StellarType"
        Me.StellarType.Size = New System.Drawing.Size(22, 23)
        Me.StellarType.TabIndex = 4
        Me.StellarType.Text = "        CType(Me.SearchStarsDataSet, System.ComponentModel.ISupportInitialize)." &
    "BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize)" &
    ".BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.StellarType.UseVisualStyleBackColor = True
        '
        'StarName
        '
        Me.StarName.Location = New System.Drawing.Point(86, 64)
        Me.StarName.Name = "StarName"
        Me.StarName.Size = New System.Drawing.Size(22, 23)
        Me.StarName.TabIndex = 3
        Me.StarName.Text = "        CType(Me.SearchStarsDataSet, System.ComponentModel.ISupportInitialize)." &
    "BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize)" &
    ".BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.StarName.UseVisualStyleBackColor = True
        '
        'StarCoord
        '
        Me.StarCoord.Location = New System.Drawing.Point(25, 64)
        Me.StarCoord.Name = "StarCoord"
        Me.StarCoord.Size = New System.Drawing.Size(22, 23)
        Me.StarCoord.TabIndex = 2
        Me.StarCoord.Text = "        CType(Me.SearchStarsDataSet, System.ComponentModel.ISupportInitialize)." &
    "BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize)" &
    ".BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.StarCoord.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Enter Selection Data"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 31)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 0
        '
        'MoonsBox
        '
        Me.MoonsBox.Controls.Add(Label26)
        Me.MoonsBox.Controls.Add(Me.Moon_IDXTextBox)
        Me.MoonsBox.Controls.Add(Me.Label25)
        Me.MoonsBox.Controls.Add(AtmHorizonAltLabel1)
        Me.MoonsBox.Controls.Add(Me.SelMoon)
        Me.MoonsBox.Controls.Add(Me.AtmHorizonAltTextBox1)
        Me.MoonsBox.Controls.Add(Me.Label9)
        Me.MoonsBox.Controls.Add(CloudMicrotextureAltULabel1)
        Me.MoonsBox.Controls.Add(Me.Label10)
        Me.MoonsBox.Controls.Add(Me.CloudMicrotextureAltUTextBox1)
        Me.MoonsBox.Controls.Add(Me.PrevMoon)
        Me.MoonsBox.Controls.Add(Me.NextMoon)
        Me.MoonsBox.Controls.Add(CloudMicrotextureAltLLabel1)
        Me.MoonsBox.Controls.Add(Me.CloudMicrotextureAltLTextBox1)
        Me.MoonsBox.Controls.Add(CloudShadowDepthLabel1)
        Me.MoonsBox.Controls.Add(Me.CloudShadowDepthTextBox1)
        Me.MoonsBox.Controls.Add(CloudRotPeriodLabel1)
        Me.MoonsBox.Controls.Add(Me.CloudRotPeriodTextBox1)
        Me.MoonsBox.Controls.Add(CloudAltLabel1)
        Me.MoonsBox.Controls.Add(Me.CloudAltTextBox1)
        Me.MoonsBox.Controls.Add(AtmHazeColor_BLabel1)
        Me.MoonsBox.Controls.Add(Me.AtmHazeColor_BTextBox1)
        Me.MoonsBox.Controls.Add(AtmHazeColor_GLabel1)
        Me.MoonsBox.Controls.Add(Me.AtmHazeColor_GTextBox1)
        Me.MoonsBox.Controls.Add(AtmHazeColor_RLabel1)
        Me.MoonsBox.Controls.Add(Me.AtmHazeColor_RTextBox1)
        Me.MoonsBox.Controls.Add(AtmColor_BLabel1)
        Me.MoonsBox.Controls.Add(Me.AtmColor_BTextBox1)
        Me.MoonsBox.Controls.Add(AtmColor_GLabel1)
        Me.MoonsBox.Controls.Add(Me.AtmColor_GTextBox1)
        Me.MoonsBox.Controls.Add(AtmColor_RLabel1)
        Me.MoonsBox.Controls.Add(Me.AtmColor_RTextBox1)
        Me.MoonsBox.Controls.Add(AtmHazeShiftLabel1)
        Me.MoonsBox.Controls.Add(Me.AtmHazeShiftTextBox1)
        Me.MoonsBox.Controls.Add(AtmHazeDenLabel)
        Me.MoonsBox.Controls.Add(Me.AtmHazeDenTextBox)
        Me.MoonsBox.Controls.Add(AtmHazeExtentLabel1)
        Me.MoonsBox.Controls.Add(Me.AtmHazeExtentTextBox1)
        Me.MoonsBox.Controls.Add(AtmAltLimitLabel1)
        Me.MoonsBox.Controls.Add(Me.AtmAltLimitTextBox1)
        Me.MoonsBox.Controls.Add(AtmGammaLabel1)
        Me.MoonsBox.Controls.Add(Me.AtmGammaTextBox1)
        Me.MoonsBox.Controls.Add(AtmGasConstantLabel1)
        Me.MoonsBox.Controls.Add(Me.AtmGasConstantTextBox1)
        Me.MoonsBox.Controls.Add(AtmDensity0Label1)
        Me.MoonsBox.Controls.Add(Me.AtmDensity0TextBox1)
        Me.MoonsBox.Controls.Add(AtmPressure0Label1)
        Me.MoonsBox.Controls.Add(Me.AtmPressure0TextBox1)
        Me.MoonsBox.Controls.Add(LANLabel2)
        Me.MoonsBox.Controls.Add(Me.LANTextBox2)
        Me.MoonsBox.Controls.Add(ObliquityLabel2)
        Me.MoonsBox.Controls.Add(Me.ObliquityTextBox2)
        Me.MoonsBox.Controls.Add(SidrealRotPeriodLabel1)
        Me.MoonsBox.Controls.Add(Me.SidrealRotPeriodTextBox1)
        Me.MoonsBox.Controls.Add(AlbedoBLabel1)
        Me.MoonsBox.Controls.Add(Me.AlbedoBTextBox1)
        Me.MoonsBox.Controls.Add(AlbedoGLabel1)
        Me.MoonsBox.Controls.Add(Me.AlbedoGTextBox1)
        Me.MoonsBox.Controls.Add(AlbedoRLabel1)
        Me.MoonsBox.Controls.Add(Me.AlbedoRTextBox1)
        Me.MoonsBox.Controls.Add(SizeLabel1)
        Me.MoonsBox.Controls.Add(Me.SizeTextBox1)
        Me.MoonsBox.Controls.Add(MassLabel2)
        Me.MoonsBox.Controls.Add(Me.MassTextBox2)
        Me.MoonsBox.Controls.Add(MeanLongitudeLabel2)
        Me.MoonsBox.Controls.Add(Me.MeanLongitudeTextBox2)
        Me.MoonsBox.Controls.Add(LongAscNodeLabel2)
        Me.MoonsBox.Controls.Add(Me.LongAscNodeTextBox2)
        Me.MoonsBox.Controls.Add(LongPeriphelionLabel1)
        Me.MoonsBox.Controls.Add(Me.LongPeriphelionTextBox1)
        Me.MoonsBox.Controls.Add(EccentrictyLabel1)
        Me.MoonsBox.Controls.Add(Me.EccentrictyTextBox1)
        Me.MoonsBox.Controls.Add(InclinationLabel1)
        Me.MoonsBox.Controls.Add(Me.InclinationTextBox1)
        Me.MoonsBox.Controls.Add(SemiMajorAxisLabel1)
        Me.MoonsBox.Controls.Add(Me.SemiMajorAxisTextBox1)
        Me.MoonsBox.Controls.Add(Moon_NameLabel)
        Me.MoonsBox.Controls.Add(Me.Moon_NameTextBox)
        Me.MoonsBox.Controls.Add(Moon_TypeLabel)
        Me.MoonsBox.Controls.Add(Me.Moon_TypeTextBox)
        Me.MoonsBox.Location = New System.Drawing.Point(750, 15)
        Me.MoonsBox.Name = "MoonsBox"
        Me.MoonsBox.Size = New System.Drawing.Size(470, 590)
        Me.MoonsBox.TabIndex = 48
        Me.MoonsBox.TabStop = False
        Me.MoonsBox.Text = "Moons"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(359, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(37, 13)
        Me.Label25.TabIndex = 85
        Me.Label25.Text = "Select"
        '
        'SelMoon
        '
        Me.SelMoon.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelMoon.Location = New System.Drawing.Point(366, 23)
        Me.SelMoon.Name = "SelMoon"
        Me.SelMoon.Size = New System.Drawing.Size(22, 23)
        Me.SelMoon.TabIndex = 84
        Me.SelMoon.Text = "        CType(Me.SearchStarsDataSet, System.ComponentModel.ISupportInitialize)." &
    "BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize)" &
    ".BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SelMoon.UseVisualStyleBackColor = True
        '
        'AtmHorizonAltTextBox1
        '
        Me.AtmHorizonAltTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHorizonAltTextBox1.Location = New System.Drawing.Point(350, 81)
        Me.AtmHorizonAltTextBox1.Name = "AtmHorizonAltTextBox1"
        Me.AtmHorizonAltTextBox1.ReadOnly = True
        Me.AtmHorizonAltTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmHorizonAltTextBox1.TabIndex = 82
        Me.AtmHorizonAltTextBox1.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(245, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 13)
        Me.Label9.TabIndex = 81
        Me.Label9.Text = "Previous"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(197, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 79
        Me.Label10.Text = "Next"
        '
        'CloudMicrotextureAltUTextBox1
        '
        Me.CloudMicrotextureAltUTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CloudMicrotextureAltUTextBox1.Location = New System.Drawing.Point(350, 446)
        Me.CloudMicrotextureAltUTextBox1.Name = "CloudMicrotextureAltUTextBox1"
        Me.CloudMicrotextureAltUTextBox1.ReadOnly = True
        Me.CloudMicrotextureAltUTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CloudMicrotextureAltUTextBox1.TabIndex = 69
        Me.CloudMicrotextureAltUTextBox1.TabStop = False
        '
        'PrevMoon
        '
        Me.PrevMoon.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrevMoon.Location = New System.Drawing.Point(258, 23)
        Me.PrevMoon.Name = "PrevMoon"
        Me.PrevMoon.Size = New System.Drawing.Size(22, 23)
        Me.PrevMoon.TabIndex = 80
        Me.PrevMoon.Text = "        CType(Me.SearchStarsDataSet, System.ComponentModel.ISupportInitialize)." &
    "BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize)" &
    ".BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.PrevMoon.UseVisualStyleBackColor = True
        '
        'NextMoon
        '
        Me.NextMoon.Cursor = System.Windows.Forms.Cursors.Default
        Me.NextMoon.Location = New System.Drawing.Point(199, 23)
        Me.NextMoon.Name = "NextMoon"
        Me.NextMoon.Size = New System.Drawing.Size(22, 23)
        Me.NextMoon.TabIndex = 78
        Me.NextMoon.Text = "        CType(Me.SearchStarsDataSet, System.ComponentModel.ISupportInitialize)." &
    "BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize)" &
    ".BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.NextMoon.UseVisualStyleBackColor = True
        '
        'CloudMicrotextureAltLTextBox1
        '
        Me.CloudMicrotextureAltLTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CloudMicrotextureAltLTextBox1.Location = New System.Drawing.Point(350, 420)
        Me.CloudMicrotextureAltLTextBox1.Name = "CloudMicrotextureAltLTextBox1"
        Me.CloudMicrotextureAltLTextBox1.ReadOnly = True
        Me.CloudMicrotextureAltLTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CloudMicrotextureAltLTextBox1.TabIndex = 67
        Me.CloudMicrotextureAltLTextBox1.TabStop = False
        '
        'CloudShadowDepthTextBox1
        '
        Me.CloudShadowDepthTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CloudShadowDepthTextBox1.Location = New System.Drawing.Point(350, 394)
        Me.CloudShadowDepthTextBox1.Name = "CloudShadowDepthTextBox1"
        Me.CloudShadowDepthTextBox1.ReadOnly = True
        Me.CloudShadowDepthTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CloudShadowDepthTextBox1.TabIndex = 65
        Me.CloudShadowDepthTextBox1.TabStop = False
        '
        'CloudRotPeriodTextBox1
        '
        Me.CloudRotPeriodTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CloudRotPeriodTextBox1.Location = New System.Drawing.Point(350, 368)
        Me.CloudRotPeriodTextBox1.Name = "CloudRotPeriodTextBox1"
        Me.CloudRotPeriodTextBox1.ReadOnly = True
        Me.CloudRotPeriodTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CloudRotPeriodTextBox1.TabIndex = 63
        Me.CloudRotPeriodTextBox1.TabStop = False
        '
        'CloudAltTextBox1
        '
        Me.CloudAltTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CloudAltTextBox1.Location = New System.Drawing.Point(350, 342)
        Me.CloudAltTextBox1.Name = "CloudAltTextBox1"
        Me.CloudAltTextBox1.ReadOnly = True
        Me.CloudAltTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CloudAltTextBox1.TabIndex = 61
        Me.CloudAltTextBox1.TabStop = False
        '
        'AtmHazeColor_BTextBox1
        '
        Me.AtmHazeColor_BTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHazeColor_BTextBox1.Location = New System.Drawing.Point(350, 316)
        Me.AtmHazeColor_BTextBox1.Name = "AtmHazeColor_BTextBox1"
        Me.AtmHazeColor_BTextBox1.ReadOnly = True
        Me.AtmHazeColor_BTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeColor_BTextBox1.TabIndex = 59
        Me.AtmHazeColor_BTextBox1.TabStop = False
        '
        'AtmHazeColor_GTextBox1
        '
        Me.AtmHazeColor_GTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHazeColor_GTextBox1.Location = New System.Drawing.Point(350, 290)
        Me.AtmHazeColor_GTextBox1.Name = "AtmHazeColor_GTextBox1"
        Me.AtmHazeColor_GTextBox1.ReadOnly = True
        Me.AtmHazeColor_GTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeColor_GTextBox1.TabIndex = 57
        Me.AtmHazeColor_GTextBox1.TabStop = False
        '
        'AtmHazeColor_RTextBox1
        '
        Me.AtmHazeColor_RTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHazeColor_RTextBox1.Location = New System.Drawing.Point(350, 264)
        Me.AtmHazeColor_RTextBox1.Name = "AtmHazeColor_RTextBox1"
        Me.AtmHazeColor_RTextBox1.ReadOnly = True
        Me.AtmHazeColor_RTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeColor_RTextBox1.TabIndex = 55
        Me.AtmHazeColor_RTextBox1.TabStop = False
        '
        'AtmColor_BTextBox1
        '
        Me.AtmColor_BTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmColor_BTextBox1.Location = New System.Drawing.Point(350, 238)
        Me.AtmColor_BTextBox1.Name = "AtmColor_BTextBox1"
        Me.AtmColor_BTextBox1.ReadOnly = True
        Me.AtmColor_BTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmColor_BTextBox1.TabIndex = 53
        Me.AtmColor_BTextBox1.TabStop = False
        '
        'AtmColor_GTextBox1
        '
        Me.AtmColor_GTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmColor_GTextBox1.Location = New System.Drawing.Point(350, 211)
        Me.AtmColor_GTextBox1.Name = "AtmColor_GTextBox1"
        Me.AtmColor_GTextBox1.ReadOnly = True
        Me.AtmColor_GTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmColor_GTextBox1.TabIndex = 51
        Me.AtmColor_GTextBox1.TabStop = False
        '
        'AtmColor_RTextBox1
        '
        Me.AtmColor_RTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmColor_RTextBox1.Location = New System.Drawing.Point(350, 185)
        Me.AtmColor_RTextBox1.Name = "AtmColor_RTextBox1"
        Me.AtmColor_RTextBox1.ReadOnly = True
        Me.AtmColor_RTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmColor_RTextBox1.TabIndex = 49
        Me.AtmColor_RTextBox1.TabStop = False
        '
        'AtmHazeShiftTextBox1
        '
        Me.AtmHazeShiftTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHazeShiftTextBox1.Location = New System.Drawing.Point(350, 159)
        Me.AtmHazeShiftTextBox1.Name = "AtmHazeShiftTextBox1"
        Me.AtmHazeShiftTextBox1.ReadOnly = True
        Me.AtmHazeShiftTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeShiftTextBox1.TabIndex = 47
        Me.AtmHazeShiftTextBox1.TabStop = False
        '
        'AtmHazeDenTextBox
        '
        Me.AtmHazeDenTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHazeDenTextBox.Location = New System.Drawing.Point(350, 133)
        Me.AtmHazeDenTextBox.Name = "AtmHazeDenTextBox"
        Me.AtmHazeDenTextBox.ReadOnly = True
        Me.AtmHazeDenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeDenTextBox.TabIndex = 45
        Me.AtmHazeDenTextBox.TabStop = False
        '
        'AtmHazeExtentTextBox1
        '
        Me.AtmHazeExtentTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHazeExtentTextBox1.Location = New System.Drawing.Point(350, 107)
        Me.AtmHazeExtentTextBox1.Name = "AtmHazeExtentTextBox1"
        Me.AtmHazeExtentTextBox1.ReadOnly = True
        Me.AtmHazeExtentTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeExtentTextBox1.TabIndex = 43
        Me.AtmHazeExtentTextBox1.TabStop = False
        '
        'AtmAltLimitTextBox1
        '
        Me.AtmAltLimitTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmAltLimitTextBox1.Location = New System.Drawing.Point(350, 55)
        Me.AtmAltLimitTextBox1.Name = "AtmAltLimitTextBox1"
        Me.AtmAltLimitTextBox1.ReadOnly = True
        Me.AtmAltLimitTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmAltLimitTextBox1.TabIndex = 41
        Me.AtmAltLimitTextBox1.TabStop = False
        '
        'AtmGammaTextBox1
        '
        Me.AtmGammaTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmGammaTextBox1.Location = New System.Drawing.Point(114, 550)
        Me.AtmGammaTextBox1.Name = "AtmGammaTextBox1"
        Me.AtmGammaTextBox1.ReadOnly = True
        Me.AtmGammaTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmGammaTextBox1.TabIndex = 39
        Me.AtmGammaTextBox1.TabStop = False
        '
        'AtmGasConstantTextBox1
        '
        Me.AtmGasConstantTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmGasConstantTextBox1.Location = New System.Drawing.Point(114, 524)
        Me.AtmGasConstantTextBox1.Name = "AtmGasConstantTextBox1"
        Me.AtmGasConstantTextBox1.ReadOnly = True
        Me.AtmGasConstantTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmGasConstantTextBox1.TabIndex = 37
        Me.AtmGasConstantTextBox1.TabStop = False
        '
        'AtmDensity0TextBox1
        '
        Me.AtmDensity0TextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmDensity0TextBox1.Location = New System.Drawing.Point(114, 498)
        Me.AtmDensity0TextBox1.Name = "AtmDensity0TextBox1"
        Me.AtmDensity0TextBox1.ReadOnly = True
        Me.AtmDensity0TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmDensity0TextBox1.TabIndex = 35
        Me.AtmDensity0TextBox1.TabStop = False
        '
        'AtmPressure0TextBox1
        '
        Me.AtmPressure0TextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmPressure0TextBox1.Location = New System.Drawing.Point(114, 472)
        Me.AtmPressure0TextBox1.Name = "AtmPressure0TextBox1"
        Me.AtmPressure0TextBox1.ReadOnly = True
        Me.AtmPressure0TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmPressure0TextBox1.TabIndex = 33
        Me.AtmPressure0TextBox1.TabStop = False
        '
        'LANTextBox2
        '
        Me.LANTextBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LANTextBox2.Location = New System.Drawing.Point(114, 446)
        Me.LANTextBox2.Name = "LANTextBox2"
        Me.LANTextBox2.ReadOnly = True
        Me.LANTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.LANTextBox2.TabIndex = 31
        Me.LANTextBox2.TabStop = False
        '
        'ObliquityTextBox2
        '
        Me.ObliquityTextBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ObliquityTextBox2.Location = New System.Drawing.Point(114, 420)
        Me.ObliquityTextBox2.Name = "ObliquityTextBox2"
        Me.ObliquityTextBox2.ReadOnly = True
        Me.ObliquityTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.ObliquityTextBox2.TabIndex = 29
        Me.ObliquityTextBox2.TabStop = False
        '
        'SidrealRotPeriodTextBox1
        '
        Me.SidrealRotPeriodTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SidrealRotPeriodTextBox1.Location = New System.Drawing.Point(114, 394)
        Me.SidrealRotPeriodTextBox1.Name = "SidrealRotPeriodTextBox1"
        Me.SidrealRotPeriodTextBox1.ReadOnly = True
        Me.SidrealRotPeriodTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.SidrealRotPeriodTextBox1.TabIndex = 27
        Me.SidrealRotPeriodTextBox1.TabStop = False
        '
        'AlbedoBTextBox1
        '
        Me.AlbedoBTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AlbedoBTextBox1.Location = New System.Drawing.Point(114, 368)
        Me.AlbedoBTextBox1.Name = "AlbedoBTextBox1"
        Me.AlbedoBTextBox1.ReadOnly = True
        Me.AlbedoBTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AlbedoBTextBox1.TabIndex = 25
        Me.AlbedoBTextBox1.TabStop = False
        '
        'AlbedoGTextBox1
        '
        Me.AlbedoGTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AlbedoGTextBox1.Location = New System.Drawing.Point(114, 342)
        Me.AlbedoGTextBox1.Name = "AlbedoGTextBox1"
        Me.AlbedoGTextBox1.ReadOnly = True
        Me.AlbedoGTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AlbedoGTextBox1.TabIndex = 23
        Me.AlbedoGTextBox1.TabStop = False
        '
        'AlbedoRTextBox1
        '
        Me.AlbedoRTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AlbedoRTextBox1.Location = New System.Drawing.Point(114, 316)
        Me.AlbedoRTextBox1.Name = "AlbedoRTextBox1"
        Me.AlbedoRTextBox1.ReadOnly = True
        Me.AlbedoRTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AlbedoRTextBox1.TabIndex = 21
        Me.AlbedoRTextBox1.TabStop = False
        '
        'SizeTextBox1
        '
        Me.SizeTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SizeTextBox1.Location = New System.Drawing.Point(114, 290)
        Me.SizeTextBox1.Name = "SizeTextBox1"
        Me.SizeTextBox1.ReadOnly = True
        Me.SizeTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.SizeTextBox1.TabIndex = 19
        Me.SizeTextBox1.TabStop = False
        '
        'MassTextBox2
        '
        Me.MassTextBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MassTextBox2.Location = New System.Drawing.Point(114, 264)
        Me.MassTextBox2.Name = "MassTextBox2"
        Me.MassTextBox2.ReadOnly = True
        Me.MassTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.MassTextBox2.TabIndex = 17
        Me.MassTextBox2.TabStop = False
        '
        'MeanLongitudeTextBox2
        '
        Me.MeanLongitudeTextBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MeanLongitudeTextBox2.Location = New System.Drawing.Point(114, 238)
        Me.MeanLongitudeTextBox2.Name = "MeanLongitudeTextBox2"
        Me.MeanLongitudeTextBox2.ReadOnly = True
        Me.MeanLongitudeTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.MeanLongitudeTextBox2.TabIndex = 15
        Me.MeanLongitudeTextBox2.TabStop = False
        '
        'LongAscNodeTextBox2
        '
        Me.LongAscNodeTextBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LongAscNodeTextBox2.Location = New System.Drawing.Point(114, 212)
        Me.LongAscNodeTextBox2.Name = "LongAscNodeTextBox2"
        Me.LongAscNodeTextBox2.ReadOnly = True
        Me.LongAscNodeTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.LongAscNodeTextBox2.TabIndex = 13
        Me.LongAscNodeTextBox2.TabStop = False
        '
        'LongPeriphelionTextBox1
        '
        Me.LongPeriphelionTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LongPeriphelionTextBox1.Location = New System.Drawing.Point(114, 186)
        Me.LongPeriphelionTextBox1.Name = "LongPeriphelionTextBox1"
        Me.LongPeriphelionTextBox1.ReadOnly = True
        Me.LongPeriphelionTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LongPeriphelionTextBox1.TabIndex = 11
        Me.LongPeriphelionTextBox1.TabStop = False
        '
        'EccentrictyTextBox1
        '
        Me.EccentrictyTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.EccentrictyTextBox1.Location = New System.Drawing.Point(114, 160)
        Me.EccentrictyTextBox1.Name = "EccentrictyTextBox1"
        Me.EccentrictyTextBox1.ReadOnly = True
        Me.EccentrictyTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.EccentrictyTextBox1.TabIndex = 9
        Me.EccentrictyTextBox1.TabStop = False
        '
        'InclinationTextBox1
        '
        Me.InclinationTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.InclinationTextBox1.Location = New System.Drawing.Point(114, 134)
        Me.InclinationTextBox1.Name = "InclinationTextBox1"
        Me.InclinationTextBox1.ReadOnly = True
        Me.InclinationTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.InclinationTextBox1.TabIndex = 7
        Me.InclinationTextBox1.TabStop = False
        '
        'SemiMajorAxisTextBox1
        '
        Me.SemiMajorAxisTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SemiMajorAxisTextBox1.Location = New System.Drawing.Point(114, 108)
        Me.SemiMajorAxisTextBox1.Name = "SemiMajorAxisTextBox1"
        Me.SemiMajorAxisTextBox1.ReadOnly = True
        Me.SemiMajorAxisTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.SemiMajorAxisTextBox1.TabIndex = 5
        Me.SemiMajorAxisTextBox1.TabStop = False
        '
        'Moon_NameTextBox
        '
        Me.Moon_NameTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Moon_NameTextBox.Location = New System.Drawing.Point(114, 82)
        Me.Moon_NameTextBox.Name = "Moon_NameTextBox"
        Me.Moon_NameTextBox.ReadOnly = True
        Me.Moon_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Moon_NameTextBox.TabIndex = 3
        Me.Moon_NameTextBox.TabStop = False
        '
        'Moon_TypeTextBox
        '
        Me.Moon_TypeTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Moon_TypeTextBox.Location = New System.Drawing.Point(114, 55)
        Me.Moon_TypeTextBox.Name = "Moon_TypeTextBox"
        Me.Moon_TypeTextBox.ReadOnly = True
        Me.Moon_TypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Moon_TypeTextBox.TabIndex = 1
        Me.Moon_TypeTextBox.TabStop = False
        '
        'PlanetsBox
        '
        Me.PlanetsBox.Controls.Add(Me.Label24)
        Me.PlanetsBox.Controls.Add(Planet_IDXLabel)
        Me.PlanetsBox.Controls.Add(Me.SelPlanet)
        Me.PlanetsBox.Controls.Add(Me.Planet_IDXTextBox)
        Me.PlanetsBox.Controls.Add(Me.Label8)
        Me.PlanetsBox.Controls.Add(RingsULabel)
        Me.PlanetsBox.Controls.Add(Me.Label7)
        Me.PlanetsBox.Controls.Add(Me.RingsUTextBox)
        Me.PlanetsBox.Controls.Add(Me.PrevPlan)
        Me.PlanetsBox.Controls.Add(RingsLLabel)
        Me.PlanetsBox.Controls.Add(Me.NextPlan)
        Me.PlanetsBox.Controls.Add(Me.RingsLTextBox)
        Me.PlanetsBox.Controls.Add(NbrMoonsLabel)
        Me.PlanetsBox.Controls.Add(Me.NbrMoonsTextBox)
        Me.PlanetsBox.Controls.Add(CloudMicrotextureAltULabel)
        Me.PlanetsBox.Controls.Add(Me.CloudMicrotextureAltUTextBox)
        Me.PlanetsBox.Controls.Add(CloudMicrotextureAltLLabel)
        Me.PlanetsBox.Controls.Add(Me.CloudMicrotextureAltLTextBox)
        Me.PlanetsBox.Controls.Add(CloudShadowDepthLabel)
        Me.PlanetsBox.Controls.Add(Me.CloudShadowDepthTextBox)
        Me.PlanetsBox.Controls.Add(CloudRotPeriodLabel)
        Me.PlanetsBox.Controls.Add(Me.CloudRotPeriodTextBox)
        Me.PlanetsBox.Controls.Add(CloudAltLabel)
        Me.PlanetsBox.Controls.Add(Me.CloudAltTextBox)
        Me.PlanetsBox.Controls.Add(AtmHazeExtentLabel)
        Me.PlanetsBox.Controls.Add(Me.AtmHazeExtentTextBox)
        Me.PlanetsBox.Controls.Add(AtmHazeDensLabel)
        Me.PlanetsBox.Controls.Add(Me.AtmHazeDensTextBox)
        Me.PlanetsBox.Controls.Add(AtmHazeColor_BLabel)
        Me.PlanetsBox.Controls.Add(Me.AtmHazeColor_BTextBox)
        Me.PlanetsBox.Controls.Add(AtmHazeColor_GLabel)
        Me.PlanetsBox.Controls.Add(Me.AtmHazeColor_GTextBox)
        Me.PlanetsBox.Controls.Add(AtmHazeColor_RLabel)
        Me.PlanetsBox.Controls.Add(Me.AtmHazeColor_RTextBox)
        Me.PlanetsBox.Controls.Add(AtmColor_BLabel)
        Me.PlanetsBox.Controls.Add(Me.AtmColor_BTextBox)
        Me.PlanetsBox.Controls.Add(AtmColor_GLabel)
        Me.PlanetsBox.Controls.Add(Me.AtmColor_GTextBox)
        Me.PlanetsBox.Controls.Add(AtmColor_RLabel)
        Me.PlanetsBox.Controls.Add(Me.AtmColor_RTextBox)
        Me.PlanetsBox.Controls.Add(AtmHazeShiftLabel)
        Me.PlanetsBox.Controls.Add(Me.AtmHazeShiftTextBox)
        Me.PlanetsBox.Controls.Add(AtmHorizonAltLabel)
        Me.PlanetsBox.Controls.Add(Me.AtmHorizonAltTextBox)
        Me.PlanetsBox.Controls.Add(AtmAltLimitLabel)
        Me.PlanetsBox.Controls.Add(Me.AtmAltLimitTextBox)
        Me.PlanetsBox.Controls.Add(AtmGammaLabel)
        Me.PlanetsBox.Controls.Add(Me.AtmGammaTextBox)
        Me.PlanetsBox.Controls.Add(AtmGasConstantLabel)
        Me.PlanetsBox.Controls.Add(Me.AtmGasConstantTextBox)
        Me.PlanetsBox.Controls.Add(AtmDensity0Label)
        Me.PlanetsBox.Controls.Add(Me.AtmDensity0TextBox)
        Me.PlanetsBox.Controls.Add(AtmPressure0Label)
        Me.PlanetsBox.Controls.Add(Me.AtmPressure0TextBox)
        Me.PlanetsBox.Controls.Add(LANLabel1)
        Me.PlanetsBox.Controls.Add(Me.LANTextBox1)
        Me.PlanetsBox.Controls.Add(ObliquityLabel1)
        Me.PlanetsBox.Controls.Add(Me.ObliquityTextBox1)
        Me.PlanetsBox.Controls.Add(SidrealRotPeriodLabel)
        Me.PlanetsBox.Controls.Add(Me.SidrealRotPeriodTextBox)
        Me.PlanetsBox.Controls.Add(AlbedoBLabel)
        Me.PlanetsBox.Controls.Add(Me.AlbedoBTextBox)
        Me.PlanetsBox.Controls.Add(AlbedoGLabel)
        Me.PlanetsBox.Controls.Add(Me.AlbedoGTextBox)
        Me.PlanetsBox.Controls.Add(AlbedoRLabel)
        Me.PlanetsBox.Controls.Add(Me.AlbedoRTextBox)
        Me.PlanetsBox.Controls.Add(SizeLabel)
        Me.PlanetsBox.Controls.Add(Me.SizeTextBox)
        Me.PlanetsBox.Controls.Add(MassLabel1)
        Me.PlanetsBox.Controls.Add(Me.MassTextBox1)
        Me.PlanetsBox.Controls.Add(MeanLongitudeLabel1)
        Me.PlanetsBox.Controls.Add(Me.MeanLongitudeTextBox1)
        Me.PlanetsBox.Controls.Add(LongAscNodeLabel1)
        Me.PlanetsBox.Controls.Add(Me.LongAscNodeTextBox1)
        Me.PlanetsBox.Controls.Add(LongPeriphelionLabel)
        Me.PlanetsBox.Controls.Add(Me.LongPeriphelionTextBox)
        Me.PlanetsBox.Controls.Add(InclinationLabel)
        Me.PlanetsBox.Controls.Add(Me.InclinationTextBox)
        Me.PlanetsBox.Controls.Add(EccentrictyLabel)
        Me.PlanetsBox.Controls.Add(Me.EccentrictyTextBox)
        Me.PlanetsBox.Controls.Add(SemiMajorAxisLabel)
        Me.PlanetsBox.Controls.Add(Me.SemiMajorAxisTextBox)
        Me.PlanetsBox.Controls.Add(Planet_NameLabel)
        Me.PlanetsBox.Controls.Add(Me.Planet_NameTextBox)
        Me.PlanetsBox.Controls.Add(Planet_TypeLabel)
        Me.PlanetsBox.Controls.Add(Me.Planet_TypeTextBox)
        Me.PlanetsBox.Location = New System.Drawing.Point(297, 15)
        Me.PlanetsBox.Name = "PlanetsBox"
        Me.PlanetsBox.Size = New System.Drawing.Size(447, 590)
        Me.PlanetsBox.TabIndex = 47
        Me.PlanetsBox.TabStop = False
        Me.PlanetsBox.Text = "Planets"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(350, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 13)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "Select"
        '
        'SelPlanet
        '
        Me.SelPlanet.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelPlanet.Location = New System.Drawing.Point(357, 23)
        Me.SelPlanet.Name = "SelPlanet"
        Me.SelPlanet.Size = New System.Drawing.Size(22, 23)
        Me.SelPlanet.TabIndex = 41
        Me.SelPlanet.Text = "        CType(Me.SearchStarsDataSet, System.ComponentModel.ISupportInitialize)." &
    "BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize)" &
    ".BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SelPlanet.UseVisualStyleBackColor = True
        '
        'Planet_IDXTextBox
        '
        Me.Planet_IDXTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Planet_IDXTextBox.Location = New System.Drawing.Point(339, 548)
        Me.Planet_IDXTextBox.Name = "Planet_IDXTextBox"
        Me.Planet_IDXTextBox.ReadOnly = True
        Me.Planet_IDXTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Planet_IDXTextBox.TabIndex = 83
        Me.Planet_IDXTextBox.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(239, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Previous"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(191, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Next"
        '
        'RingsUTextBox
        '
        Me.RingsUTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RingsUTextBox.Location = New System.Drawing.Point(339, 522)
        Me.RingsUTextBox.Name = "RingsUTextBox"
        Me.RingsUTextBox.ReadOnly = True
        Me.RingsUTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RingsUTextBox.TabIndex = 77
        Me.RingsUTextBox.TabStop = False
        '
        'PrevPlan
        '
        Me.PrevPlan.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrevPlan.Location = New System.Drawing.Point(252, 23)
        Me.PrevPlan.Name = "PrevPlan"
        Me.PrevPlan.Size = New System.Drawing.Size(22, 23)
        Me.PrevPlan.TabIndex = 32
        Me.PrevPlan.Text = "        CType(Me.SearchStarsDataSet, System.ComponentModel.ISupportInitialize)." &
    "BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize)" &
    ".BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.PrevPlan.UseVisualStyleBackColor = True
        '
        'NextPlan
        '
        Me.NextPlan.Cursor = System.Windows.Forms.Cursors.Default
        Me.NextPlan.Location = New System.Drawing.Point(193, 23)
        Me.NextPlan.Name = "NextPlan"
        Me.NextPlan.Size = New System.Drawing.Size(22, 23)
        Me.NextPlan.TabIndex = 25
        Me.NextPlan.Text = "        CType(Me.SearchStarsDataSet, System.ComponentModel.ISupportInitialize)." &
    "BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize)" &
    ".BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.NextPlan.UseVisualStyleBackColor = True
        '
        'RingsLTextBox
        '
        Me.RingsLTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RingsLTextBox.Location = New System.Drawing.Point(339, 496)
        Me.RingsLTextBox.Name = "RingsLTextBox"
        Me.RingsLTextBox.ReadOnly = True
        Me.RingsLTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RingsLTextBox.TabIndex = 75
        Me.RingsLTextBox.TabStop = False
        '
        'NbrMoonsTextBox
        '
        Me.NbrMoonsTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.NbrMoonsTextBox.Location = New System.Drawing.Point(339, 470)
        Me.NbrMoonsTextBox.Name = "NbrMoonsTextBox"
        Me.NbrMoonsTextBox.ReadOnly = True
        Me.NbrMoonsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NbrMoonsTextBox.TabIndex = 73
        Me.NbrMoonsTextBox.TabStop = False
        '
        'CloudMicrotextureAltUTextBox
        '
        Me.CloudMicrotextureAltUTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CloudMicrotextureAltUTextBox.Location = New System.Drawing.Point(339, 443)
        Me.CloudMicrotextureAltUTextBox.Name = "CloudMicrotextureAltUTextBox"
        Me.CloudMicrotextureAltUTextBox.ReadOnly = True
        Me.CloudMicrotextureAltUTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CloudMicrotextureAltUTextBox.TabIndex = 71
        Me.CloudMicrotextureAltUTextBox.TabStop = False
        '
        'CloudMicrotextureAltLTextBox
        '
        Me.CloudMicrotextureAltLTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CloudMicrotextureAltLTextBox.Location = New System.Drawing.Point(339, 420)
        Me.CloudMicrotextureAltLTextBox.Name = "CloudMicrotextureAltLTextBox"
        Me.CloudMicrotextureAltLTextBox.ReadOnly = True
        Me.CloudMicrotextureAltLTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CloudMicrotextureAltLTextBox.TabIndex = 69
        Me.CloudMicrotextureAltLTextBox.TabStop = False
        '
        'CloudShadowDepthTextBox
        '
        Me.CloudShadowDepthTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CloudShadowDepthTextBox.Location = New System.Drawing.Point(339, 394)
        Me.CloudShadowDepthTextBox.Name = "CloudShadowDepthTextBox"
        Me.CloudShadowDepthTextBox.ReadOnly = True
        Me.CloudShadowDepthTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CloudShadowDepthTextBox.TabIndex = 67
        Me.CloudShadowDepthTextBox.TabStop = False
        '
        'CloudRotPeriodTextBox
        '
        Me.CloudRotPeriodTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CloudRotPeriodTextBox.Location = New System.Drawing.Point(339, 368)
        Me.CloudRotPeriodTextBox.Name = "CloudRotPeriodTextBox"
        Me.CloudRotPeriodTextBox.ReadOnly = True
        Me.CloudRotPeriodTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CloudRotPeriodTextBox.TabIndex = 65
        Me.CloudRotPeriodTextBox.TabStop = False
        '
        'CloudAltTextBox
        '
        Me.CloudAltTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CloudAltTextBox.Location = New System.Drawing.Point(339, 342)
        Me.CloudAltTextBox.Name = "CloudAltTextBox"
        Me.CloudAltTextBox.ReadOnly = True
        Me.CloudAltTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CloudAltTextBox.TabIndex = 63
        Me.CloudAltTextBox.TabStop = False
        '
        'AtmHazeExtentTextBox
        '
        Me.AtmHazeExtentTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHazeExtentTextBox.Location = New System.Drawing.Point(339, 316)
        Me.AtmHazeExtentTextBox.Name = "AtmHazeExtentTextBox"
        Me.AtmHazeExtentTextBox.ReadOnly = True
        Me.AtmHazeExtentTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeExtentTextBox.TabIndex = 61
        Me.AtmHazeExtentTextBox.TabStop = False
        '
        'AtmHazeDensTextBox
        '
        Me.AtmHazeDensTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHazeDensTextBox.Location = New System.Drawing.Point(339, 290)
        Me.AtmHazeDensTextBox.Name = "AtmHazeDensTextBox"
        Me.AtmHazeDensTextBox.ReadOnly = True
        Me.AtmHazeDensTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeDensTextBox.TabIndex = 59
        Me.AtmHazeDensTextBox.TabStop = False
        '
        'AtmHazeColor_BTextBox
        '
        Me.AtmHazeColor_BTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHazeColor_BTextBox.Location = New System.Drawing.Point(339, 264)
        Me.AtmHazeColor_BTextBox.Name = "AtmHazeColor_BTextBox"
        Me.AtmHazeColor_BTextBox.ReadOnly = True
        Me.AtmHazeColor_BTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeColor_BTextBox.TabIndex = 57
        Me.AtmHazeColor_BTextBox.TabStop = False
        '
        'AtmHazeColor_GTextBox
        '
        Me.AtmHazeColor_GTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHazeColor_GTextBox.Location = New System.Drawing.Point(339, 238)
        Me.AtmHazeColor_GTextBox.Name = "AtmHazeColor_GTextBox"
        Me.AtmHazeColor_GTextBox.ReadOnly = True
        Me.AtmHazeColor_GTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeColor_GTextBox.TabIndex = 55
        Me.AtmHazeColor_GTextBox.TabStop = False
        '
        'AtmHazeColor_RTextBox
        '
        Me.AtmHazeColor_RTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHazeColor_RTextBox.Location = New System.Drawing.Point(339, 212)
        Me.AtmHazeColor_RTextBox.Name = "AtmHazeColor_RTextBox"
        Me.AtmHazeColor_RTextBox.ReadOnly = True
        Me.AtmHazeColor_RTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeColor_RTextBox.TabIndex = 53
        Me.AtmHazeColor_RTextBox.TabStop = False
        '
        'AtmColor_BTextBox
        '
        Me.AtmColor_BTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmColor_BTextBox.Location = New System.Drawing.Point(339, 186)
        Me.AtmColor_BTextBox.Name = "AtmColor_BTextBox"
        Me.AtmColor_BTextBox.ReadOnly = True
        Me.AtmColor_BTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmColor_BTextBox.TabIndex = 51
        Me.AtmColor_BTextBox.TabStop = False
        '
        'AtmColor_GTextBox
        '
        Me.AtmColor_GTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmColor_GTextBox.Location = New System.Drawing.Point(339, 160)
        Me.AtmColor_GTextBox.Name = "AtmColor_GTextBox"
        Me.AtmColor_GTextBox.ReadOnly = True
        Me.AtmColor_GTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmColor_GTextBox.TabIndex = 49
        Me.AtmColor_GTextBox.TabStop = False
        '
        'AtmColor_RTextBox
        '
        Me.AtmColor_RTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmColor_RTextBox.Location = New System.Drawing.Point(339, 134)
        Me.AtmColor_RTextBox.Name = "AtmColor_RTextBox"
        Me.AtmColor_RTextBox.ReadOnly = True
        Me.AtmColor_RTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmColor_RTextBox.TabIndex = 47
        Me.AtmColor_RTextBox.TabStop = False
        '
        'AtmHazeShiftTextBox
        '
        Me.AtmHazeShiftTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHazeShiftTextBox.Location = New System.Drawing.Point(339, 108)
        Me.AtmHazeShiftTextBox.Name = "AtmHazeShiftTextBox"
        Me.AtmHazeShiftTextBox.ReadOnly = True
        Me.AtmHazeShiftTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeShiftTextBox.TabIndex = 45
        Me.AtmHazeShiftTextBox.TabStop = False
        '
        'AtmHorizonAltTextBox
        '
        Me.AtmHorizonAltTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmHorizonAltTextBox.Location = New System.Drawing.Point(339, 82)
        Me.AtmHorizonAltTextBox.Name = "AtmHorizonAltTextBox"
        Me.AtmHorizonAltTextBox.ReadOnly = True
        Me.AtmHorizonAltTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHorizonAltTextBox.TabIndex = 43
        Me.AtmHorizonAltTextBox.TabStop = False
        '
        'AtmAltLimitTextBox
        '
        Me.AtmAltLimitTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmAltLimitTextBox.Location = New System.Drawing.Point(339, 55)
        Me.AtmAltLimitTextBox.Name = "AtmAltLimitTextBox"
        Me.AtmAltLimitTextBox.ReadOnly = True
        Me.AtmAltLimitTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmAltLimitTextBox.TabIndex = 41
        Me.AtmAltLimitTextBox.TabStop = False
        '
        'AtmGammaTextBox
        '
        Me.AtmGammaTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmGammaTextBox.Location = New System.Drawing.Point(105, 550)
        Me.AtmGammaTextBox.Name = "AtmGammaTextBox"
        Me.AtmGammaTextBox.ReadOnly = True
        Me.AtmGammaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmGammaTextBox.TabIndex = 39
        Me.AtmGammaTextBox.TabStop = False
        '
        'AtmGasConstantTextBox
        '
        Me.AtmGasConstantTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmGasConstantTextBox.Location = New System.Drawing.Point(105, 524)
        Me.AtmGasConstantTextBox.Name = "AtmGasConstantTextBox"
        Me.AtmGasConstantTextBox.ReadOnly = True
        Me.AtmGasConstantTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmGasConstantTextBox.TabIndex = 37
        Me.AtmGasConstantTextBox.TabStop = False
        '
        'AtmDensity0TextBox
        '
        Me.AtmDensity0TextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmDensity0TextBox.Location = New System.Drawing.Point(105, 498)
        Me.AtmDensity0TextBox.Name = "AtmDensity0TextBox"
        Me.AtmDensity0TextBox.ReadOnly = True
        Me.AtmDensity0TextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmDensity0TextBox.TabIndex = 35
        Me.AtmDensity0TextBox.TabStop = False
        '
        'AtmPressure0TextBox
        '
        Me.AtmPressure0TextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AtmPressure0TextBox.Location = New System.Drawing.Point(105, 472)
        Me.AtmPressure0TextBox.Name = "AtmPressure0TextBox"
        Me.AtmPressure0TextBox.ReadOnly = True
        Me.AtmPressure0TextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmPressure0TextBox.TabIndex = 33
        Me.AtmPressure0TextBox.TabStop = False
        '
        'LANTextBox1
        '
        Me.LANTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LANTextBox1.Location = New System.Drawing.Point(105, 446)
        Me.LANTextBox1.Name = "LANTextBox1"
        Me.LANTextBox1.ReadOnly = True
        Me.LANTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LANTextBox1.TabIndex = 31
        Me.LANTextBox1.TabStop = False
        '
        'ObliquityTextBox1
        '
        Me.ObliquityTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ObliquityTextBox1.Location = New System.Drawing.Point(105, 420)
        Me.ObliquityTextBox1.Name = "ObliquityTextBox1"
        Me.ObliquityTextBox1.ReadOnly = True
        Me.ObliquityTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.ObliquityTextBox1.TabIndex = 29
        Me.ObliquityTextBox1.TabStop = False
        '
        'SidrealRotPeriodTextBox
        '
        Me.SidrealRotPeriodTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SidrealRotPeriodTextBox.Location = New System.Drawing.Point(105, 394)
        Me.SidrealRotPeriodTextBox.Name = "SidrealRotPeriodTextBox"
        Me.SidrealRotPeriodTextBox.ReadOnly = True
        Me.SidrealRotPeriodTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SidrealRotPeriodTextBox.TabIndex = 27
        Me.SidrealRotPeriodTextBox.TabStop = False
        '
        'AlbedoBTextBox
        '
        Me.AlbedoBTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AlbedoBTextBox.Location = New System.Drawing.Point(105, 368)
        Me.AlbedoBTextBox.Name = "AlbedoBTextBox"
        Me.AlbedoBTextBox.ReadOnly = True
        Me.AlbedoBTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AlbedoBTextBox.TabIndex = 25
        Me.AlbedoBTextBox.TabStop = False
        '
        'AlbedoGTextBox
        '
        Me.AlbedoGTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AlbedoGTextBox.Location = New System.Drawing.Point(105, 342)
        Me.AlbedoGTextBox.Name = "AlbedoGTextBox"
        Me.AlbedoGTextBox.ReadOnly = True
        Me.AlbedoGTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AlbedoGTextBox.TabIndex = 23
        Me.AlbedoGTextBox.TabStop = False
        '
        'AlbedoRTextBox
        '
        Me.AlbedoRTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AlbedoRTextBox.Location = New System.Drawing.Point(105, 316)
        Me.AlbedoRTextBox.Name = "AlbedoRTextBox"
        Me.AlbedoRTextBox.ReadOnly = True
        Me.AlbedoRTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AlbedoRTextBox.TabIndex = 21
        Me.AlbedoRTextBox.TabStop = False
        '
        'SizeTextBox
        '
        Me.SizeTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SizeTextBox.Location = New System.Drawing.Point(105, 290)
        Me.SizeTextBox.Name = "SizeTextBox"
        Me.SizeTextBox.ReadOnly = True
        Me.SizeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SizeTextBox.TabIndex = 19
        Me.SizeTextBox.TabStop = False
        '
        'MassTextBox1
        '
        Me.MassTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MassTextBox1.Location = New System.Drawing.Point(105, 264)
        Me.MassTextBox1.Name = "MassTextBox1"
        Me.MassTextBox1.ReadOnly = True
        Me.MassTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.MassTextBox1.TabIndex = 17
        Me.MassTextBox1.TabStop = False
        '
        'MeanLongitudeTextBox1
        '
        Me.MeanLongitudeTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MeanLongitudeTextBox1.Location = New System.Drawing.Point(105, 238)
        Me.MeanLongitudeTextBox1.Name = "MeanLongitudeTextBox1"
        Me.MeanLongitudeTextBox1.ReadOnly = True
        Me.MeanLongitudeTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.MeanLongitudeTextBox1.TabIndex = 15
        Me.MeanLongitudeTextBox1.TabStop = False
        '
        'LongAscNodeTextBox1
        '
        Me.LongAscNodeTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LongAscNodeTextBox1.Location = New System.Drawing.Point(105, 212)
        Me.LongAscNodeTextBox1.Name = "LongAscNodeTextBox1"
        Me.LongAscNodeTextBox1.ReadOnly = True
        Me.LongAscNodeTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LongAscNodeTextBox1.TabIndex = 13
        Me.LongAscNodeTextBox1.TabStop = False
        '
        'LongPeriphelionTextBox
        '
        Me.LongPeriphelionTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LongPeriphelionTextBox.Location = New System.Drawing.Point(105, 186)
        Me.LongPeriphelionTextBox.Name = "LongPeriphelionTextBox"
        Me.LongPeriphelionTextBox.ReadOnly = True
        Me.LongPeriphelionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LongPeriphelionTextBox.TabIndex = 11
        Me.LongPeriphelionTextBox.TabStop = False
        '
        'InclinationTextBox
        '
        Me.InclinationTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.InclinationTextBox.Location = New System.Drawing.Point(105, 159)
        Me.InclinationTextBox.Name = "InclinationTextBox"
        Me.InclinationTextBox.ReadOnly = True
        Me.InclinationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InclinationTextBox.TabIndex = 9
        Me.InclinationTextBox.TabStop = False
        '
        'EccentrictyTextBox
        '
        Me.EccentrictyTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.EccentrictyTextBox.Location = New System.Drawing.Point(105, 133)
        Me.EccentrictyTextBox.Name = "EccentrictyTextBox"
        Me.EccentrictyTextBox.ReadOnly = True
        Me.EccentrictyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EccentrictyTextBox.TabIndex = 7
        Me.EccentrictyTextBox.TabStop = False
        '
        'SemiMajorAxisTextBox
        '
        Me.SemiMajorAxisTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SemiMajorAxisTextBox.Location = New System.Drawing.Point(105, 107)
        Me.SemiMajorAxisTextBox.Name = "SemiMajorAxisTextBox"
        Me.SemiMajorAxisTextBox.ReadOnly = True
        Me.SemiMajorAxisTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SemiMajorAxisTextBox.TabIndex = 5
        Me.SemiMajorAxisTextBox.TabStop = False
        '
        'Planet_NameTextBox
        '
        Me.Planet_NameTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Planet_NameTextBox.Location = New System.Drawing.Point(105, 81)
        Me.Planet_NameTextBox.Name = "Planet_NameTextBox"
        Me.Planet_NameTextBox.ReadOnly = True
        Me.Planet_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Planet_NameTextBox.TabIndex = 3
        Me.Planet_NameTextBox.TabStop = False
        '
        'Planet_TypeTextBox
        '
        Me.Planet_TypeTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Planet_TypeTextBox.Location = New System.Drawing.Point(105, 55)
        Me.Planet_TypeTextBox.Name = "Planet_TypeTextBox"
        Me.Planet_TypeTextBox.ReadOnly = True
        Me.Planet_TypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Planet_TypeTextBox.TabIndex = 1
        Me.Planet_TypeTextBox.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.SelectSys)
        Me.GroupBox1.Controls.Add(System_NameLabel)
        Me.GroupBox1.Controls.Add(Me.System_NameTextBox)
        Me.GroupBox1.Controls.Add(Label13)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.PrevStar)
        Me.GroupBox1.Controls.Add(Me.NextStar)
        Me.GroupBox1.Controls.Add(NbrPlanetsLabel)
        Me.GroupBox1.Controls.Add(Me.NbrPlanetsTextBox)
        Me.GroupBox1.Controls.Add(LongAscNodeLabel)
        Me.GroupBox1.Controls.Add(Me.LongAscNodeTextBox)
        Me.GroupBox1.Controls.Add(Star_ColorGLabel)
        Me.GroupBox1.Controls.Add(Me.Star_ColorGTextBox)
        Me.GroupBox1.Controls.Add(Star_ColorBLabel)
        Me.GroupBox1.Controls.Add(Me.Star_ColorBTextBox)
        Me.GroupBox1.Controls.Add(Star_ColorRLabel)
        Me.GroupBox1.Controls.Add(Me.Star_ColorRTextBox)
        Me.GroupBox1.Controls.Add(RadiusLabel)
        Me.GroupBox1.Controls.Add(Me.RadiusTextBox)
        Me.GroupBox1.Controls.Add(MassLabel)
        Me.GroupBox1.Controls.Add(Me.MassTextBox)
        Me.GroupBox1.Controls.Add(Star_TypeLabel)
        Me.GroupBox1.Controls.Add(Me.Star_TypeTextBox)
        Me.GroupBox1.Controls.Add(Me.Stellar_TypeTextBox)
        Me.GroupBox1.Controls.Add(Star_NameLabel)
        Me.GroupBox1.Controls.Add(Me.Star_NameTextBox)
        Me.GroupBox1.Controls.Add(Star_CoordLabel)
        Me.GroupBox1.Controls.Add(Me.Star_CoordTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(25, 279)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(275, 346)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Star System"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(213, 134)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(37, 13)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "Select"
        '
        'SelectSys
        '
        Me.SelectSys.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectSys.Location = New System.Drawing.Point(220, 149)
        Me.SelectSys.Name = "SelectSys"
        Me.SelectSys.Size = New System.Drawing.Size(22, 23)
        Me.SelectSys.TabIndex = 39
        Me.SelectSys.Text = "        CType(Me.SearchStarsDataSet, System.ComponentModel.ISupportInitialize)." &
    "BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize)" &
    ".BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SelectSys.UseVisualStyleBackColor = True
        '
        'System_NameTextBox
        '
        Me.System_NameTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.System_NameTextBox.Location = New System.Drawing.Point(89, 52)
        Me.System_NameTextBox.Name = "System_NameTextBox"
        Me.System_NameTextBox.ReadOnly = True
        Me.System_NameTextBox.Size = New System.Drawing.Size(104, 20)
        Me.System_NameTextBox.TabIndex = 2
        Me.System_NameTextBox.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(207, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "Previous"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(222, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 13)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Next"
        '
        'PrevStar
        '
        Me.PrevStar.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrevStar.Location = New System.Drawing.Point(220, 93)
        Me.PrevStar.Name = "PrevStar"
        Me.PrevStar.Size = New System.Drawing.Size(22, 23)
        Me.PrevStar.TabIndex = 14
        Me.PrevStar.Text = "        CType(Me.SearchStarsDataSet, System.ComponentModel.ISupportInitialize)." &
    "BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize)" &
    ".BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.PrevStar.UseVisualStyleBackColor = True
        '
        'NextStar
        '
        Me.NextStar.Cursor = System.Windows.Forms.Cursors.Default
        Me.NextStar.Location = New System.Drawing.Point(224, 41)
        Me.NextStar.Name = "NextStar"
        Me.NextStar.Size = New System.Drawing.Size(22, 23)
        Me.NextStar.TabIndex = 13
        Me.NextStar.Text = "        CType(Me.SearchStarsDataSet, System.ComponentModel.ISupportInitialize)." &
    "BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize)" &
    ".BeginInit()" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.NextStar.UseVisualStyleBackColor = True
        '
        'NbrPlanetsTextBox
        '
        Me.NbrPlanetsTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.NbrPlanetsTextBox.Location = New System.Drawing.Point(93, 316)
        Me.NbrPlanetsTextBox.Name = "NbrPlanetsTextBox"
        Me.NbrPlanetsTextBox.ReadOnly = True
        Me.NbrPlanetsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NbrPlanetsTextBox.TabIndex = 12
        Me.NbrPlanetsTextBox.TabStop = False
        '
        'LongAscNodeTextBox
        '
        Me.LongAscNodeTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LongAscNodeTextBox.Location = New System.Drawing.Point(93, 290)
        Me.LongAscNodeTextBox.Name = "LongAscNodeTextBox"
        Me.LongAscNodeTextBox.ReadOnly = True
        Me.LongAscNodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LongAscNodeTextBox.TabIndex = 11
        Me.LongAscNodeTextBox.TabStop = False
        '
        'Star_ColorGTextBox
        '
        Me.Star_ColorGTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Star_ColorGTextBox.Location = New System.Drawing.Point(93, 264)
        Me.Star_ColorGTextBox.Name = "Star_ColorGTextBox"
        Me.Star_ColorGTextBox.ReadOnly = True
        Me.Star_ColorGTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Star_ColorGTextBox.TabIndex = 10
        Me.Star_ColorGTextBox.TabStop = False
        '
        'Star_ColorBTextBox
        '
        Me.Star_ColorBTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Star_ColorBTextBox.Location = New System.Drawing.Point(93, 238)
        Me.Star_ColorBTextBox.Name = "Star_ColorBTextBox"
        Me.Star_ColorBTextBox.ReadOnly = True
        Me.Star_ColorBTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Star_ColorBTextBox.TabIndex = 9
        Me.Star_ColorBTextBox.TabStop = False
        '
        'Star_ColorRTextBox
        '
        Me.Star_ColorRTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Star_ColorRTextBox.Location = New System.Drawing.Point(93, 211)
        Me.Star_ColorRTextBox.Name = "Star_ColorRTextBox"
        Me.Star_ColorRTextBox.ReadOnly = True
        Me.Star_ColorRTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Star_ColorRTextBox.TabIndex = 8
        Me.Star_ColorRTextBox.TabStop = False
        '
        'RadiusTextBox
        '
        Me.RadiusTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RadiusTextBox.Location = New System.Drawing.Point(93, 185)
        Me.RadiusTextBox.Name = "RadiusTextBox"
        Me.RadiusTextBox.ReadOnly = True
        Me.RadiusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RadiusTextBox.TabIndex = 7
        Me.RadiusTextBox.TabStop = False
        '
        'MassTextBox
        '
        Me.MassTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MassTextBox.Location = New System.Drawing.Point(93, 159)
        Me.MassTextBox.Name = "MassTextBox"
        Me.MassTextBox.ReadOnly = True
        Me.MassTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MassTextBox.TabIndex = 6
        Me.MassTextBox.TabStop = False
        '
        'Star_TypeTextBox
        '
        Me.Star_TypeTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Star_TypeTextBox.Location = New System.Drawing.Point(93, 133)
        Me.Star_TypeTextBox.Name = "Star_TypeTextBox"
        Me.Star_TypeTextBox.ReadOnly = True
        Me.Star_TypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Star_TypeTextBox.TabIndex = 5
        Me.Star_TypeTextBox.TabStop = False
        '
        'Stellar_TypeTextBox
        '
        Me.Stellar_TypeTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Stellar_TypeTextBox.Location = New System.Drawing.Point(93, 107)
        Me.Stellar_TypeTextBox.Name = "Stellar_TypeTextBox"
        Me.Stellar_TypeTextBox.ReadOnly = True
        Me.Stellar_TypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Stellar_TypeTextBox.TabIndex = 4
        Me.Stellar_TypeTextBox.TabStop = False
        '
        'Star_NameTextBox
        '
        Me.Star_NameTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Star_NameTextBox.Location = New System.Drawing.Point(93, 81)
        Me.Star_NameTextBox.Name = "Star_NameTextBox"
        Me.Star_NameTextBox.ReadOnly = True
        Me.Star_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Star_NameTextBox.TabIndex = 3
        Me.Star_NameTextBox.TabStop = False
        '
        'Star_CoordTextBox
        '
        Me.Star_CoordTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Star_CoordTextBox.Location = New System.Drawing.Point(93, 23)
        Me.Star_CoordTextBox.Name = "Star_CoordTextBox"
        Me.Star_CoordTextBox.ReadOnly = True
        Me.Star_CoordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Star_CoordTextBox.TabIndex = 1
        Me.Star_CoordTextBox.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(118, 207)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 13)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "Destination"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox2.Location = New System.Drawing.Point(121, 222)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 25
        Me.TextBox2.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(9, 208)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 13)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "Origin"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox3.Location = New System.Drawing.Point(12, 223)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 51
        Me.TextBox3.TabStop = False
        '
        'InnerBound
        '
        Me.InnerBound.BackColor = System.Drawing.SystemColors.ControlLight
        Me.InnerBound.Location = New System.Drawing.Point(391, 684)
        Me.InnerBound.Name = "InnerBound"
        Me.InnerBound.ReadOnly = True
        Me.InnerBound.Size = New System.Drawing.Size(100, 20)
        Me.InnerBound.TabIndex = 53
        Me.InnerBound.TabStop = False
        '
        'OuterBound
        '
        Me.OuterBound.BackColor = System.Drawing.SystemColors.ControlLight
        Me.OuterBound.Location = New System.Drawing.Point(530, 684)
        Me.OuterBound.Name = "OuterBound"
        Me.OuterBound.ReadOnly = True
        Me.OuterBound.Size = New System.Drawing.Size(100, 20)
        Me.OuterBound.TabIndex = 54
        Me.OuterBound.TabStop = False
        '
        'CurPos
        '
        Me.CurPos.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CurPos.Location = New System.Drawing.Point(654, 684)
        Me.CurPos.Name = "CurPos"
        Me.CurPos.ReadOnly = True
        Me.CurPos.Size = New System.Drawing.Size(100, 20)
        Me.CurPos.TabIndex = 55
        Me.CurPos.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(399, 668)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 13)
        Me.Label19.TabIndex = 56
        Me.Label19.Text = "Inner HGZ"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(536, 668)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 13)
        Me.Label20.TabIndex = 57
        Me.Label20.Text = "Outer HGZ"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(651, 668)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(121, 13)
        Me.Label21.TabIndex = 58
        Me.Label21.Text = "Current Planet's location"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(275, 668)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(79, 13)
        Me.Label22.TabIndex = 60
        Me.Label22.Text = "Systems Found"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox5.Location = New System.Drawing.Point(267, 684)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 59
        Me.TextBox5.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(95, 668)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(153, 13)
        Me.Label23.TabIndex = 62
        Me.Label23.Text = "Distance from Current Location"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox6.Location = New System.Drawing.Point(114, 684)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 61
        Me.TextBox6.TabStop = False
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(283, 479)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(58, 13)
        Label26.TabIndex = 84
        Label26.Text = "Moon IDX:"
        '
        'Moon_IDXTextBox
        '
        Me.Moon_IDXTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Moon_IDXTextBox.Location = New System.Drawing.Point(350, 476)
        Me.Moon_IDXTextBox.Name = "Moon_IDXTextBox"
        Me.Moon_IDXTextBox.ReadOnly = True
        Me.Moon_IDXTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Moon_IDXTextBox.TabIndex = 85
        Me.Moon_IDXTextBox.TabStop = False
        '
        'SearchStars_Dialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(1274, 772)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.CurPos)
        Me.Controls.Add(Me.OuterBound)
        Me.Controls.Add(Me.InnerBound)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PrintConf)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.MoonsBox)
        Me.Controls.Add(Me.PlanetsBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SearchStars_Dialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SearchStars"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.MoonsBox.ResumeLayout(False)
        Me.MoonsBox.PerformLayout()
        Me.PlanetsBox.ResumeLayout(False)
        Me.PlanetsBox.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
