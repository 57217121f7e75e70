Partial Class CreateStars
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Stellar_TypeLabel As System.Windows.Forms.Label
        Dim MassLabel As System.Windows.Forms.Label
        Dim RadiusLabel As System.Windows.Forms.Label
        Dim Star_ColorRLabel As System.Windows.Forms.Label
        Dim Star_ColorBLabel As System.Windows.Forms.Label
        Dim Star_ColorGLabel As System.Windows.Forms.Label
        Dim Star_CoordLabel As System.Windows.Forms.Label
        Dim Star_NameLabel As System.Windows.Forms.Label
        Dim MassLabel1 As System.Windows.Forms.Label
        Dim RadiusLabel1 As System.Windows.Forms.Label
        Dim Star_ColorRLabel1 As System.Windows.Forms.Label
        Dim Star_ColorBLabel1 As System.Windows.Forms.Label
        Dim Star_ColorGLabel1 As System.Windows.Forms.Label
        Dim NbrPlanetsLabel As System.Windows.Forms.Label
        Dim Planet_IDXLabel As System.Windows.Forms.Label
        Dim Star_CoordLabel1 As System.Windows.Forms.Label
        Dim Planet_NameLabel As System.Windows.Forms.Label
        Dim EpochLabel As System.Windows.Forms.Label
        Dim SemiMajorAxisLabel As System.Windows.Forms.Label
        Dim EccentrictyLabel As System.Windows.Forms.Label
        Dim InclinationLabel As System.Windows.Forms.Label
        Dim LongPeriphelionLabel As System.Windows.Forms.Label
        Dim LongAscNodeLabel As System.Windows.Forms.Label
        Dim MeanLongitudeLabel As System.Windows.Forms.Label
        Dim MassLabel2 As System.Windows.Forms.Label
        Dim SizeLabel As System.Windows.Forms.Label
        Dim JCoeffLabel As System.Windows.Forms.Label
        Dim AlbedoRLabel As System.Windows.Forms.Label
        Dim AlbedoGLabel As System.Windows.Forms.Label
        Dim AlbedoBLabel As System.Windows.Forms.Label
        Dim SidrealRotPeriodLabel As System.Windows.Forms.Label
        Dim SidrealOffLabel As System.Windows.Forms.Label
        Dim ObliquityLabel As System.Windows.Forms.Label
        Dim LANLabel As System.Windows.Forms.Label
        Dim AtmPressure0Label As System.Windows.Forms.Label
        Dim AtmDensity0Label As System.Windows.Forms.Label
        Dim AtmGasConstantLabel As System.Windows.Forms.Label
        Dim AtmGammaLabel As System.Windows.Forms.Label
        Dim AtmAltLimitLabel As System.Windows.Forms.Label
        Dim AtmHorizonAltLabel As System.Windows.Forms.Label
        Dim AtmHazeShiftLabel As System.Windows.Forms.Label
        Dim AtmColor_RLabel As System.Windows.Forms.Label
        Dim AtmColor_GLabel As System.Windows.Forms.Label
        Dim AtmColor_BLabel As System.Windows.Forms.Label
        Dim AtmHazeColor_RLabel As System.Windows.Forms.Label
        Dim AtmHazeColor_GLabel As System.Windows.Forms.Label
        Dim AtmHazeColor_BLabel As System.Windows.Forms.Label
        Dim AtmHazeDensLabel As System.Windows.Forms.Label
        Dim AtmHazeExtentLabel As System.Windows.Forms.Label
        Dim CloudAltLabel As System.Windows.Forms.Label
        Dim CloudRotPeriodLabel As System.Windows.Forms.Label
        Dim CloudShadowDepthLabel As System.Windows.Forms.Label
        Dim CloudMicrotextureAltULabel As System.Windows.Forms.Label
        Dim CloudMicrotextureAltULabel1 As System.Windows.Forms.Label
        Dim NbrMoonsLabel As System.Windows.Forms.Label
        Dim RingsLLabel As System.Windows.Forms.Label
        Dim RingsULabel As System.Windows.Forms.Label
        Dim Moon_IDXLabel As System.Windows.Forms.Label
        Dim Planet_IDXLabel1 As System.Windows.Forms.Label
        Dim Moon_NameLabel As System.Windows.Forms.Label
        Dim EpochLabel1 As System.Windows.Forms.Label
        Dim SemiMajorAxisLabel1 As System.Windows.Forms.Label
        Dim InclinationLabel1 As System.Windows.Forms.Label
        Dim EccentrictyLabel1 As System.Windows.Forms.Label
        Dim LongPeriphelionLabel1 As System.Windows.Forms.Label
        Dim LongAscNodeLabel1 As System.Windows.Forms.Label
        Dim MeanLongitudeLabel1 As System.Windows.Forms.Label
        Dim MassLabel3 As System.Windows.Forms.Label
        Dim SizeLabel1 As System.Windows.Forms.Label
        Dim SidrealRotPeriodLabel1 As System.Windows.Forms.Label
        Dim AtmPressure0Label1 As System.Windows.Forms.Label
        Dim AtmDensity0Label1 As System.Windows.Forms.Label
        Dim AtmGasConstantLabel1 As System.Windows.Forms.Label
        Dim AtmGammaLabel1 As System.Windows.Forms.Label
        Dim AtmAltLimitLabel1 As System.Windows.Forms.Label
        Dim AtmHorizonAltLabel1 As System.Windows.Forms.Label
        Dim AtmHazeExtentLabel1 As System.Windows.Forms.Label
        Dim AtmHazeShiftLabel1 As System.Windows.Forms.Label
        Dim AtmColor_RLabel1 As System.Windows.Forms.Label
        Dim AtmColor_GLabel1 As System.Windows.Forms.Label
        Dim AtmColor_BLabel1 As System.Windows.Forms.Label
        Dim AtmHazeColor_RLabel1 As System.Windows.Forms.Label
        Dim AtmHazeColor_GLabel1 As System.Windows.Forms.Label
        Dim AtmHazeColor_BLabel1 As System.Windows.Forms.Label
        Dim CloudAltLabel1 As System.Windows.Forms.Label
        Dim CloudRotPeriodLabel1 As System.Windows.Forms.Label
        Dim CloudShadowDepthLabel1 As System.Windows.Forms.Label
        Dim CloudMicrotextureAltLLabel As System.Windows.Forms.Label
        Dim CloudMicrotextureAltULabel2 As System.Windows.Forms.Label
        Dim AtmHazeDenLabel As System.Windows.Forms.Label
        Dim Stellar_TypeLabel1 As System.Windows.Forms.Label
        Dim AlbedoRLabel1 As System.Windows.Forms.Label
        Dim AlbedoGLabel1 As System.Windows.Forms.Label
        Dim AlbedoBLabel1 As System.Windows.Forms.Label
        Dim ObliquityLabel1 As System.Windows.Forms.Label
        Dim LANLabel1 As System.Windows.Forms.Label
        Dim LongAscNodeLabel2 As System.Windows.Forms.Label
        Dim LongPerihelionLabel As System.Windows.Forms.Label
        Dim MeanLongitudeLabel2 As System.Windows.Forms.Label
        Dim SidRotPeriodLabel As System.Windows.Forms.Label
        Dim ObliquityLabel2 As System.Windows.Forms.Label
        Dim LANLabel2 As System.Windows.Forms.Label
        Dim Star_TypeLabel As System.Windows.Forms.Label
        Dim System_NameLabel As System.Windows.Forms.Label
        Me.Star_DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Stellar_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.MassTextBox = New System.Windows.Forms.TextBox()
        Me.RadiusTextBox = New System.Windows.Forms.TextBox()
        Me.Star_ColorRTextBox = New System.Windows.Forms.TextBox()
        Me.Star_ColorBTextBox = New System.Windows.Forms.TextBox()
        Me.Star_ColorGTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.StellarTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StarsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Star_CoordTextBox = New System.Windows.Forms.TextBox()
        Me.Star_NameTextBox = New System.Windows.Forms.TextBox()
        Me.MassTextBox1 = New System.Windows.Forms.TextBox()
        Me.RadiusTextBox1 = New System.Windows.Forms.TextBox()
        Me.Star_ColorRTextBox1 = New System.Windows.Forms.TextBox()
        Me.Star_ColorBTextBox1 = New System.Windows.Forms.TextBox()
        Me.Star_ColorGTextBox1 = New System.Windows.Forms.TextBox()
        Me.NbrPlanetsTextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.System_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Star_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.LANTextBox2 = New System.Windows.Forms.TextBox()
        Me.ObliquityTextBox2 = New System.Windows.Forms.TextBox()
        Me.SidRotPeriodTextBox = New System.Windows.Forms.TextBox()
        Me.MeanLongitudeTextBox2 = New System.Windows.Forms.TextBox()
        Me.LongPerihelionTextBox = New System.Windows.Forms.TextBox()
        Me.LongAscNodeTextBox2 = New System.Windows.Forms.TextBox()
        Me.Stellar_TypeTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PlanetsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Planet_IDXTextBox = New System.Windows.Forms.TextBox()
        Me.Star_CoordTextBox1 = New System.Windows.Forms.TextBox()
        Me.Planet_NameTextBox = New System.Windows.Forms.TextBox()
        Me.EpochTextBox = New System.Windows.Forms.TextBox()
        Me.SemiMajorAxisTextBox = New System.Windows.Forms.TextBox()
        Me.EccentrictyTextBox = New System.Windows.Forms.TextBox()
        Me.InclinationTextBox = New System.Windows.Forms.TextBox()
        Me.LongPeriphelionTextBox = New System.Windows.Forms.TextBox()
        Me.LongAscNodeTextBox = New System.Windows.Forms.TextBox()
        Me.MeanLongitudeTextBox = New System.Windows.Forms.TextBox()
        Me.MassTextBox2 = New System.Windows.Forms.TextBox()
        Me.SizeTextBox = New System.Windows.Forms.TextBox()
        Me.JCoeffTextBox = New System.Windows.Forms.TextBox()
        Me.AlbedoRTextBox = New System.Windows.Forms.TextBox()
        Me.AlbedoGTextBox = New System.Windows.Forms.TextBox()
        Me.AlbedoBTextBox = New System.Windows.Forms.TextBox()
        Me.SidrealRotPeriodTextBox = New System.Windows.Forms.TextBox()
        Me.SidrealOffTextBox = New System.Windows.Forms.TextBox()
        Me.ObliquityTextBox = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RingsUTextBox = New System.Windows.Forms.TextBox()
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AtmGammaTextBox = New System.Windows.Forms.TextBox()
        Me.AtmGasConstantTextBox = New System.Windows.Forms.TextBox()
        Me.AtmDensity0TextBox = New System.Windows.Forms.TextBox()
        Me.AtmPressure0TextBox = New System.Windows.Forms.TextBox()
        Me.LANTextBox = New System.Windows.Forms.TextBox()
        Me.Open = New System.Windows.Forms.Button()
        Me.DatabasePath = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Create = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LANTextBox1 = New System.Windows.Forms.TextBox()
        Me.ObliquityTextBox1 = New System.Windows.Forms.TextBox()
        Me.AlbedoBTextBox1 = New System.Windows.Forms.TextBox()
        Me.AlbedoGTextBox1 = New System.Windows.Forms.TextBox()
        Me.AlbedoRTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmHazeDenTextBox = New System.Windows.Forms.TextBox()
        Me.CloudMicrotextureAltUTextBox1 = New System.Windows.Forms.TextBox()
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
        Me.AtmHazeExtentTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmHorizonAltTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmAltLimitTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmGammaTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmGasConstantTextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmDensity0TextBox1 = New System.Windows.Forms.TextBox()
        Me.AtmPressure0TextBox1 = New System.Windows.Forms.TextBox()
        Me.SidrealRotPeriodTextBox1 = New System.Windows.Forms.TextBox()
        Me.SizeTextBox1 = New System.Windows.Forms.TextBox()
        Me.MassTextBox3 = New System.Windows.Forms.TextBox()
        Me.MeanLongitudeTextBox1 = New System.Windows.Forms.TextBox()
        Me.LongAscNodeTextBox1 = New System.Windows.Forms.TextBox()
        Me.LongPeriphelionTextBox1 = New System.Windows.Forms.TextBox()
        Me.EccentrictyTextBox1 = New System.Windows.Forms.TextBox()
        Me.InclinationTextBox1 = New System.Windows.Forms.TextBox()
        Me.SemiMajorAxisTextBox1 = New System.Windows.Forms.TextBox()
        Me.EpochTextBox1 = New System.Windows.Forms.TextBox()
        Me.Moon_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Planet_IDXTextBox1 = New System.Windows.Forms.TextBox()
        Me.Moon_IDXTextBox = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.MoonsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaxStarsText = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PrintConfCtrl = New System.Windows.Forms.Button()
        Me.ProgressBox1 = New System.Windows.Forms.TextBox()
        Me.SelRandom = New System.Windows.Forms.RadioButton()
        Me.SelCustom = New System.Windows.Forms.RadioButton()
        Stellar_TypeLabel = New System.Windows.Forms.Label()
        MassLabel = New System.Windows.Forms.Label()
        RadiusLabel = New System.Windows.Forms.Label()
        Star_ColorRLabel = New System.Windows.Forms.Label()
        Star_ColorBLabel = New System.Windows.Forms.Label()
        Star_ColorGLabel = New System.Windows.Forms.Label()
        Star_CoordLabel = New System.Windows.Forms.Label()
        Star_NameLabel = New System.Windows.Forms.Label()
        MassLabel1 = New System.Windows.Forms.Label()
        RadiusLabel1 = New System.Windows.Forms.Label()
        Star_ColorRLabel1 = New System.Windows.Forms.Label()
        Star_ColorBLabel1 = New System.Windows.Forms.Label()
        Star_ColorGLabel1 = New System.Windows.Forms.Label()
        NbrPlanetsLabel = New System.Windows.Forms.Label()
        Planet_IDXLabel = New System.Windows.Forms.Label()
        Star_CoordLabel1 = New System.Windows.Forms.Label()
        Planet_NameLabel = New System.Windows.Forms.Label()
        EpochLabel = New System.Windows.Forms.Label()
        SemiMajorAxisLabel = New System.Windows.Forms.Label()
        EccentrictyLabel = New System.Windows.Forms.Label()
        InclinationLabel = New System.Windows.Forms.Label()
        LongPeriphelionLabel = New System.Windows.Forms.Label()
        LongAscNodeLabel = New System.Windows.Forms.Label()
        MeanLongitudeLabel = New System.Windows.Forms.Label()
        MassLabel2 = New System.Windows.Forms.Label()
        SizeLabel = New System.Windows.Forms.Label()
        JCoeffLabel = New System.Windows.Forms.Label()
        AlbedoRLabel = New System.Windows.Forms.Label()
        AlbedoGLabel = New System.Windows.Forms.Label()
        AlbedoBLabel = New System.Windows.Forms.Label()
        SidrealRotPeriodLabel = New System.Windows.Forms.Label()
        SidrealOffLabel = New System.Windows.Forms.Label()
        ObliquityLabel = New System.Windows.Forms.Label()
        LANLabel = New System.Windows.Forms.Label()
        AtmPressure0Label = New System.Windows.Forms.Label()
        AtmDensity0Label = New System.Windows.Forms.Label()
        AtmGasConstantLabel = New System.Windows.Forms.Label()
        AtmGammaLabel = New System.Windows.Forms.Label()
        AtmAltLimitLabel = New System.Windows.Forms.Label()
        AtmHorizonAltLabel = New System.Windows.Forms.Label()
        AtmHazeShiftLabel = New System.Windows.Forms.Label()
        AtmColor_RLabel = New System.Windows.Forms.Label()
        AtmColor_GLabel = New System.Windows.Forms.Label()
        AtmColor_BLabel = New System.Windows.Forms.Label()
        AtmHazeColor_RLabel = New System.Windows.Forms.Label()
        AtmHazeColor_GLabel = New System.Windows.Forms.Label()
        AtmHazeColor_BLabel = New System.Windows.Forms.Label()
        AtmHazeDensLabel = New System.Windows.Forms.Label()
        AtmHazeExtentLabel = New System.Windows.Forms.Label()
        CloudAltLabel = New System.Windows.Forms.Label()
        CloudRotPeriodLabel = New System.Windows.Forms.Label()
        CloudShadowDepthLabel = New System.Windows.Forms.Label()
        CloudMicrotextureAltULabel = New System.Windows.Forms.Label()
        CloudMicrotextureAltULabel1 = New System.Windows.Forms.Label()
        NbrMoonsLabel = New System.Windows.Forms.Label()
        RingsLLabel = New System.Windows.Forms.Label()
        RingsULabel = New System.Windows.Forms.Label()
        Moon_IDXLabel = New System.Windows.Forms.Label()
        Planet_IDXLabel1 = New System.Windows.Forms.Label()
        Moon_NameLabel = New System.Windows.Forms.Label()
        EpochLabel1 = New System.Windows.Forms.Label()
        SemiMajorAxisLabel1 = New System.Windows.Forms.Label()
        InclinationLabel1 = New System.Windows.Forms.Label()
        EccentrictyLabel1 = New System.Windows.Forms.Label()
        LongPeriphelionLabel1 = New System.Windows.Forms.Label()
        LongAscNodeLabel1 = New System.Windows.Forms.Label()
        MeanLongitudeLabel1 = New System.Windows.Forms.Label()
        MassLabel3 = New System.Windows.Forms.Label()
        SizeLabel1 = New System.Windows.Forms.Label()
        SidrealRotPeriodLabel1 = New System.Windows.Forms.Label()
        AtmPressure0Label1 = New System.Windows.Forms.Label()
        AtmDensity0Label1 = New System.Windows.Forms.Label()
        AtmGasConstantLabel1 = New System.Windows.Forms.Label()
        AtmGammaLabel1 = New System.Windows.Forms.Label()
        AtmAltLimitLabel1 = New System.Windows.Forms.Label()
        AtmHorizonAltLabel1 = New System.Windows.Forms.Label()
        AtmHazeExtentLabel1 = New System.Windows.Forms.Label()
        AtmHazeShiftLabel1 = New System.Windows.Forms.Label()
        AtmColor_RLabel1 = New System.Windows.Forms.Label()
        AtmColor_GLabel1 = New System.Windows.Forms.Label()
        AtmColor_BLabel1 = New System.Windows.Forms.Label()
        AtmHazeColor_RLabel1 = New System.Windows.Forms.Label()
        AtmHazeColor_GLabel1 = New System.Windows.Forms.Label()
        AtmHazeColor_BLabel1 = New System.Windows.Forms.Label()
        CloudAltLabel1 = New System.Windows.Forms.Label()
        CloudRotPeriodLabel1 = New System.Windows.Forms.Label()
        CloudShadowDepthLabel1 = New System.Windows.Forms.Label()
        CloudMicrotextureAltLLabel = New System.Windows.Forms.Label()
        CloudMicrotextureAltULabel2 = New System.Windows.Forms.Label()
        AtmHazeDenLabel = New System.Windows.Forms.Label()
        Stellar_TypeLabel1 = New System.Windows.Forms.Label()
        AlbedoRLabel1 = New System.Windows.Forms.Label()
        AlbedoGLabel1 = New System.Windows.Forms.Label()
        AlbedoBLabel1 = New System.Windows.Forms.Label()
        ObliquityLabel1 = New System.Windows.Forms.Label()
        LANLabel1 = New System.Windows.Forms.Label()
        LongAscNodeLabel2 = New System.Windows.Forms.Label()
        LongPerihelionLabel = New System.Windows.Forms.Label()
        MeanLongitudeLabel2 = New System.Windows.Forms.Label()
        SidRotPeriodLabel = New System.Windows.Forms.Label()
        ObliquityLabel2 = New System.Windows.Forms.Label()
        LANLabel2 = New System.Windows.Forms.Label()
        Star_TypeLabel = New System.Windows.Forms.Label()
        System_NameLabel = New System.Windows.Forms.Label()
        CType(Me.Star_DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PlanetsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.MoonsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Stellar_TypeLabel
        '
        Stellar_TypeLabel.AutoSize = True
        Stellar_TypeLabel.Location = New System.Drawing.Point(25, 39)
        Stellar_TypeLabel.Name = "Stellar_TypeLabel"
        Stellar_TypeLabel.Size = New System.Drawing.Size(66, 13)
        Stellar_TypeLabel.TabIndex = 1
        Stellar_TypeLabel.Text = "Stellar Type:"
        '
        'MassLabel
        '
        MassLabel.AutoSize = True
        MassLabel.Location = New System.Drawing.Point(56, 65)
        MassLabel.Name = "MassLabel"
        MassLabel.Size = New System.Drawing.Size(35, 13)
        MassLabel.TabIndex = 3
        MassLabel.Text = "Mass:"
        '
        'RadiusLabel
        '
        RadiusLabel.AutoSize = True
        RadiusLabel.Location = New System.Drawing.Point(48, 91)
        RadiusLabel.Name = "RadiusLabel"
        RadiusLabel.Size = New System.Drawing.Size(43, 13)
        RadiusLabel.TabIndex = 5
        RadiusLabel.Text = "Radius:"
        '
        'Star_ColorRLabel
        '
        Star_ColorRLabel.AutoSize = True
        Star_ColorRLabel.Location = New System.Drawing.Point(24, 117)
        Star_ColorRLabel.Name = "Star_ColorRLabel"
        Star_ColorRLabel.Size = New System.Drawing.Size(67, 13)
        Star_ColorRLabel.TabIndex = 7
        Star_ColorRLabel.Text = "Star Color R:"
        '
        'Star_ColorBLabel
        '
        Star_ColorBLabel.AutoSize = True
        Star_ColorBLabel.Location = New System.Drawing.Point(25, 143)
        Star_ColorBLabel.Name = "Star_ColorBLabel"
        Star_ColorBLabel.Size = New System.Drawing.Size(66, 13)
        Star_ColorBLabel.TabIndex = 9
        Star_ColorBLabel.Text = "Star Color B:"
        '
        'Star_ColorGLabel
        '
        Star_ColorGLabel.AutoSize = True
        Star_ColorGLabel.Location = New System.Drawing.Point(24, 169)
        Star_ColorGLabel.Name = "Star_ColorGLabel"
        Star_ColorGLabel.Size = New System.Drawing.Size(67, 13)
        Star_ColorGLabel.TabIndex = 11
        Star_ColorGLabel.Text = "Star Color G:"
        '
        'Star_CoordLabel
        '
        Star_CoordLabel.AutoSize = True
        Star_CoordLabel.Location = New System.Drawing.Point(28, 24)
        Star_CoordLabel.Name = "Star_CoordLabel"
        Star_CoordLabel.Size = New System.Drawing.Size(60, 13)
        Star_CoordLabel.TabIndex = 13
        Star_CoordLabel.Text = "Star Coord:"
        '
        'Star_NameLabel
        '
        Star_NameLabel.AutoSize = True
        Star_NameLabel.Location = New System.Drawing.Point(29, 45)
        Star_NameLabel.Name = "Star_NameLabel"
        Star_NameLabel.Size = New System.Drawing.Size(60, 13)
        Star_NameLabel.TabIndex = 14
        Star_NameLabel.Text = "Star Name:"
        '
        'MassLabel1
        '
        MassLabel1.AutoSize = True
        MassLabel1.Location = New System.Drawing.Point(54, 134)
        MassLabel1.Name = "MassLabel1"
        MassLabel1.Size = New System.Drawing.Size(35, 13)
        MassLabel1.TabIndex = 15
        MassLabel1.Text = "Mass:"
        '
        'RadiusLabel1
        '
        RadiusLabel1.AutoSize = True
        RadiusLabel1.Location = New System.Drawing.Point(45, 157)
        RadiusLabel1.Name = "RadiusLabel1"
        RadiusLabel1.Size = New System.Drawing.Size(43, 13)
        RadiusLabel1.TabIndex = 16
        RadiusLabel1.Text = "Radius:"
        '
        'Star_ColorRLabel1
        '
        Star_ColorRLabel1.AutoSize = True
        Star_ColorRLabel1.Location = New System.Drawing.Point(22, 179)
        Star_ColorRLabel1.Name = "Star_ColorRLabel1"
        Star_ColorRLabel1.Size = New System.Drawing.Size(67, 13)
        Star_ColorRLabel1.TabIndex = 17
        Star_ColorRLabel1.Text = "Star Color R:"
        '
        'Star_ColorBLabel1
        '
        Star_ColorBLabel1.AutoSize = True
        Star_ColorBLabel1.Location = New System.Drawing.Point(23, 201)
        Star_ColorBLabel1.Name = "Star_ColorBLabel1"
        Star_ColorBLabel1.Size = New System.Drawing.Size(66, 13)
        Star_ColorBLabel1.TabIndex = 18
        Star_ColorBLabel1.Text = "Star Color B:"
        '
        'Star_ColorGLabel1
        '
        Star_ColorGLabel1.AutoSize = True
        Star_ColorGLabel1.Location = New System.Drawing.Point(22, 223)
        Star_ColorGLabel1.Name = "Star_ColorGLabel1"
        Star_ColorGLabel1.Size = New System.Drawing.Size(67, 13)
        Star_ColorGLabel1.TabIndex = 19
        Star_ColorGLabel1.Text = "Star Color G:"
        '
        'NbrPlanetsLabel
        '
        NbrPlanetsLabel.AutoSize = True
        NbrPlanetsLabel.Location = New System.Drawing.Point(24, 245)
        NbrPlanetsLabel.Name = "NbrPlanetsLabel"
        NbrPlanetsLabel.Size = New System.Drawing.Size(65, 13)
        NbrPlanetsLabel.TabIndex = 20
        NbrPlanetsLabel.Text = "Nbr Planets:"
        '
        'Planet_IDXLabel
        '
        Planet_IDXLabel.AutoSize = True
        Planet_IDXLabel.Location = New System.Drawing.Point(37, 34)
        Planet_IDXLabel.Name = "Planet_IDXLabel"
        Planet_IDXLabel.Size = New System.Drawing.Size(61, 13)
        Planet_IDXLabel.TabIndex = 22
        Planet_IDXLabel.Text = "Planet IDX:"
        '
        'Star_CoordLabel1
        '
        Star_CoordLabel1.AutoSize = True
        Star_CoordLabel1.Location = New System.Drawing.Point(38, 60)
        Star_CoordLabel1.Name = "Star_CoordLabel1"
        Star_CoordLabel1.Size = New System.Drawing.Size(60, 13)
        Star_CoordLabel1.TabIndex = 23
        Star_CoordLabel1.Text = "Star Coord:"
        '
        'Planet_NameLabel
        '
        Planet_NameLabel.AutoSize = True
        Planet_NameLabel.Location = New System.Drawing.Point(27, 86)
        Planet_NameLabel.Name = "Planet_NameLabel"
        Planet_NameLabel.Size = New System.Drawing.Size(71, 13)
        Planet_NameLabel.TabIndex = 24
        Planet_NameLabel.Text = "Planet Name:"
        '
        'EpochLabel
        '
        EpochLabel.AutoSize = True
        EpochLabel.Location = New System.Drawing.Point(57, 112)
        EpochLabel.Name = "EpochLabel"
        EpochLabel.Size = New System.Drawing.Size(41, 13)
        EpochLabel.TabIndex = 25
        EpochLabel.Text = "Epoch:"
        '
        'SemiMajorAxisLabel
        '
        SemiMajorAxisLabel.AutoSize = True
        SemiMajorAxisLabel.Location = New System.Drawing.Point(14, 139)
        SemiMajorAxisLabel.Name = "SemiMajorAxisLabel"
        SemiMajorAxisLabel.Size = New System.Drawing.Size(84, 13)
        SemiMajorAxisLabel.TabIndex = 26
        SemiMajorAxisLabel.Text = "Semi Major Axis:"
        '
        'EccentrictyLabel
        '
        EccentrictyLabel.AutoSize = True
        EccentrictyLabel.Location = New System.Drawing.Point(35, 168)
        EccentrictyLabel.Name = "EccentrictyLabel"
        EccentrictyLabel.Size = New System.Drawing.Size(63, 13)
        EccentrictyLabel.TabIndex = 27
        EccentrictyLabel.Text = "Eccentricty:"
        '
        'InclinationLabel
        '
        InclinationLabel.AutoSize = True
        InclinationLabel.Location = New System.Drawing.Point(40, 196)
        InclinationLabel.Name = "InclinationLabel"
        InclinationLabel.Size = New System.Drawing.Size(58, 13)
        InclinationLabel.TabIndex = 28
        InclinationLabel.Text = "Inclination:"
        '
        'LongPeriphelionLabel
        '
        LongPeriphelionLabel.AutoSize = True
        LongPeriphelionLabel.Location = New System.Drawing.Point(9, 222)
        LongPeriphelionLabel.Name = "LongPeriphelionLabel"
        LongPeriphelionLabel.Size = New System.Drawing.Size(89, 13)
        LongPeriphelionLabel.TabIndex = 29
        LongPeriphelionLabel.Text = "Long Periphelion:"
        '
        'LongAscNodeLabel
        '
        LongAscNodeLabel.AutoSize = True
        LongAscNodeLabel.Location = New System.Drawing.Point(14, 248)
        LongAscNodeLabel.Name = "LongAscNodeLabel"
        LongAscNodeLabel.Size = New System.Drawing.Size(84, 13)
        LongAscNodeLabel.TabIndex = 30
        LongAscNodeLabel.Text = "Long Asc Node:"
        '
        'MeanLongitudeLabel
        '
        MeanLongitudeLabel.AutoSize = True
        MeanLongitudeLabel.Location = New System.Drawing.Point(11, 274)
        MeanLongitudeLabel.Name = "MeanLongitudeLabel"
        MeanLongitudeLabel.Size = New System.Drawing.Size(87, 13)
        MeanLongitudeLabel.TabIndex = 31
        MeanLongitudeLabel.Text = "Mean Longitude:"
        '
        'MassLabel2
        '
        MassLabel2.AutoSize = True
        MassLabel2.Location = New System.Drawing.Point(63, 300)
        MassLabel2.Name = "MassLabel2"
        MassLabel2.Size = New System.Drawing.Size(35, 13)
        MassLabel2.TabIndex = 32
        MassLabel2.Text = "Mass:"
        '
        'SizeLabel
        '
        SizeLabel.AutoSize = True
        SizeLabel.Location = New System.Drawing.Point(68, 326)
        SizeLabel.Name = "SizeLabel"
        SizeLabel.Size = New System.Drawing.Size(30, 13)
        SizeLabel.TabIndex = 33
        SizeLabel.Text = "Size:"
        '
        'JCoeffLabel
        '
        JCoeffLabel.AutoSize = True
        JCoeffLabel.Location = New System.Drawing.Point(58, 352)
        JCoeffLabel.Name = "JCoeffLabel"
        JCoeffLabel.Size = New System.Drawing.Size(40, 13)
        JCoeffLabel.TabIndex = 34
        JCoeffLabel.Text = "JCoeff:"
        '
        'AlbedoRLabel
        '
        AlbedoRLabel.AutoSize = True
        AlbedoRLabel.Location = New System.Drawing.Point(44, 378)
        AlbedoRLabel.Name = "AlbedoRLabel"
        AlbedoRLabel.Size = New System.Drawing.Size(54, 13)
        AlbedoRLabel.TabIndex = 35
        AlbedoRLabel.Text = "Albedo R:"
        '
        'AlbedoGLabel
        '
        AlbedoGLabel.AutoSize = True
        AlbedoGLabel.Location = New System.Drawing.Point(44, 404)
        AlbedoGLabel.Name = "AlbedoGLabel"
        AlbedoGLabel.Size = New System.Drawing.Size(54, 13)
        AlbedoGLabel.TabIndex = 36
        AlbedoGLabel.Text = "Albedo G:"
        '
        'AlbedoBLabel
        '
        AlbedoBLabel.AutoSize = True
        AlbedoBLabel.Location = New System.Drawing.Point(45, 430)
        AlbedoBLabel.Name = "AlbedoBLabel"
        AlbedoBLabel.Size = New System.Drawing.Size(53, 13)
        AlbedoBLabel.TabIndex = 37
        AlbedoBLabel.Text = "Albedo B:"
        '
        'SidrealRotPeriodLabel
        '
        SidrealRotPeriodLabel.AutoSize = True
        SidrealRotPeriodLabel.Location = New System.Drawing.Point(3, 456)
        SidrealRotPeriodLabel.Name = "SidrealRotPeriodLabel"
        SidrealRotPeriodLabel.Size = New System.Drawing.Size(95, 13)
        SidrealRotPeriodLabel.TabIndex = 38
        SidrealRotPeriodLabel.Text = "Sidreal Rot Period:"
        '
        'SidrealOffLabel
        '
        SidrealOffLabel.AutoSize = True
        SidrealOffLabel.Location = New System.Drawing.Point(39, 482)
        SidrealOffLabel.Name = "SidrealOffLabel"
        SidrealOffLabel.Size = New System.Drawing.Size(59, 13)
        SidrealOffLabel.TabIndex = 39
        SidrealOffLabel.Text = "Sidreal Off:"
        '
        'ObliquityLabel
        '
        ObliquityLabel.AutoSize = True
        ObliquityLabel.Location = New System.Drawing.Point(48, 508)
        ObliquityLabel.Name = "ObliquityLabel"
        ObliquityLabel.Size = New System.Drawing.Size(50, 13)
        ObliquityLabel.TabIndex = 40
        ObliquityLabel.Text = "Obliquity:"
        '
        'LANLabel
        '
        LANLabel.AutoSize = True
        LANLabel.Location = New System.Drawing.Point(67, 534)
        LANLabel.Name = "LANLabel"
        LANLabel.Size = New System.Drawing.Size(31, 13)
        LANLabel.TabIndex = 41
        LANLabel.Text = "LAN:"
        '
        'AtmPressure0Label
        '
        AtmPressure0Label.AutoSize = True
        AtmPressure0Label.Location = New System.Drawing.Point(20, 560)
        AtmPressure0Label.Name = "AtmPressure0Label"
        AtmPressure0Label.Size = New System.Drawing.Size(78, 13)
        AtmPressure0Label.TabIndex = 42
        AtmPressure0Label.Text = "Atm Pressure0:"
        '
        'AtmDensity0Label
        '
        AtmDensity0Label.AutoSize = True
        AtmDensity0Label.Location = New System.Drawing.Point(26, 586)
        AtmDensity0Label.Name = "AtmDensity0Label"
        AtmDensity0Label.Size = New System.Drawing.Size(72, 13)
        AtmDensity0Label.TabIndex = 43
        AtmDensity0Label.Text = "Atm Density0:"
        '
        'AtmGasConstantLabel
        '
        AtmGasConstantLabel.AutoSize = True
        AtmGasConstantLabel.Location = New System.Drawing.Point(241, 34)
        AtmGasConstantLabel.Name = "AtmGasConstantLabel"
        AtmGasConstantLabel.Size = New System.Drawing.Size(95, 13)
        AtmGasConstantLabel.TabIndex = 44
        AtmGasConstantLabel.Text = "Atm Gas Constant:"
        '
        'AtmGammaLabel
        '
        AtmGammaLabel.AutoSize = True
        AtmGammaLabel.Location = New System.Drawing.Point(269, 60)
        AtmGammaLabel.Name = "AtmGammaLabel"
        AtmGammaLabel.Size = New System.Drawing.Size(67, 13)
        AtmGammaLabel.TabIndex = 46
        AtmGammaLabel.Text = "Atm Gamma:"
        '
        'AtmAltLimitLabel
        '
        AtmAltLimitLabel.AutoSize = True
        AtmAltLimitLabel.Location = New System.Drawing.Point(269, 86)
        AtmAltLimitLabel.Name = "AtmAltLimitLabel"
        AtmAltLimitLabel.Size = New System.Drawing.Size(67, 13)
        AtmAltLimitLabel.TabIndex = 49
        AtmAltLimitLabel.Text = "Atm Alt Limit:"
        '
        'AtmHorizonAltLabel
        '
        AtmHorizonAltLabel.AutoSize = True
        AtmHorizonAltLabel.Location = New System.Drawing.Point(254, 112)
        AtmHorizonAltLabel.Name = "AtmHorizonAltLabel"
        AtmHorizonAltLabel.Size = New System.Drawing.Size(82, 13)
        AtmHorizonAltLabel.TabIndex = 51
        AtmHorizonAltLabel.Text = "Atm Horizon Alt:"
        '
        'AtmHazeShiftLabel
        '
        AtmHazeShiftLabel.AutoSize = True
        AtmHazeShiftLabel.Location = New System.Drawing.Point(256, 138)
        AtmHazeShiftLabel.Name = "AtmHazeShiftLabel"
        AtmHazeShiftLabel.Size = New System.Drawing.Size(80, 13)
        AtmHazeShiftLabel.TabIndex = 53
        AtmHazeShiftLabel.Text = "Atm Haze Shift:"
        '
        'AtmColor_RLabel
        '
        AtmColor_RLabel.AutoSize = True
        AtmColor_RLabel.Location = New System.Drawing.Point(270, 164)
        AtmColor_RLabel.Name = "AtmColor_RLabel"
        AtmColor_RLabel.Size = New System.Drawing.Size(66, 13)
        AtmColor_RLabel.TabIndex = 55
        AtmColor_RLabel.Text = "Atm Color R:"
        '
        'AtmColor_GLabel
        '
        AtmColor_GLabel.AutoSize = True
        AtmColor_GLabel.Location = New System.Drawing.Point(270, 191)
        AtmColor_GLabel.Name = "AtmColor_GLabel"
        AtmColor_GLabel.Size = New System.Drawing.Size(66, 13)
        AtmColor_GLabel.TabIndex = 57
        AtmColor_GLabel.Text = "Atm Color G:"
        '
        'AtmColor_BLabel
        '
        AtmColor_BLabel.AutoSize = True
        AtmColor_BLabel.Location = New System.Drawing.Point(271, 218)
        AtmColor_BLabel.Name = "AtmColor_BLabel"
        AtmColor_BLabel.Size = New System.Drawing.Size(65, 13)
        AtmColor_BLabel.TabIndex = 59
        AtmColor_BLabel.Text = "Atm Color B:"
        '
        'AtmHazeColor_RLabel
        '
        AtmHazeColor_RLabel.AutoSize = True
        AtmHazeColor_RLabel.Location = New System.Drawing.Point(242, 248)
        AtmHazeColor_RLabel.Name = "AtmHazeColor_RLabel"
        AtmHazeColor_RLabel.Size = New System.Drawing.Size(94, 13)
        AtmHazeColor_RLabel.TabIndex = 61
        AtmHazeColor_RLabel.Text = "Atm Haze Color R:"
        '
        'AtmHazeColor_GLabel
        '
        AtmHazeColor_GLabel.AutoSize = True
        AtmHazeColor_GLabel.Location = New System.Drawing.Point(242, 277)
        AtmHazeColor_GLabel.Name = "AtmHazeColor_GLabel"
        AtmHazeColor_GLabel.Size = New System.Drawing.Size(94, 13)
        AtmHazeColor_GLabel.TabIndex = 63
        AtmHazeColor_GLabel.Text = "Atm Haze Color G:"
        '
        'AtmHazeColor_BLabel
        '
        AtmHazeColor_BLabel.AutoSize = True
        AtmHazeColor_BLabel.Location = New System.Drawing.Point(243, 300)
        AtmHazeColor_BLabel.Name = "AtmHazeColor_BLabel"
        AtmHazeColor_BLabel.Size = New System.Drawing.Size(93, 13)
        AtmHazeColor_BLabel.TabIndex = 65
        AtmHazeColor_BLabel.Text = "Atm Haze Color B:"
        '
        'AtmHazeDensLabel
        '
        AtmHazeDensLabel.AutoSize = True
        AtmHazeDensLabel.Location = New System.Drawing.Point(252, 326)
        AtmHazeDensLabel.Name = "AtmHazeDensLabel"
        AtmHazeDensLabel.Size = New System.Drawing.Size(84, 13)
        AtmHazeDensLabel.TabIndex = 67
        AtmHazeDensLabel.Text = "Atm Haze Dens:"
        '
        'AtmHazeExtentLabel
        '
        AtmHazeExtentLabel.AutoSize = True
        AtmHazeExtentLabel.Location = New System.Drawing.Point(247, 352)
        AtmHazeExtentLabel.Name = "AtmHazeExtentLabel"
        AtmHazeExtentLabel.Size = New System.Drawing.Size(89, 13)
        AtmHazeExtentLabel.TabIndex = 69
        AtmHazeExtentLabel.Text = "Atm Haze Extent:"
        '
        'CloudAltLabel
        '
        CloudAltLabel.AutoSize = True
        CloudAltLabel.Location = New System.Drawing.Point(284, 378)
        CloudAltLabel.Name = "CloudAltLabel"
        CloudAltLabel.Size = New System.Drawing.Size(52, 13)
        CloudAltLabel.TabIndex = 71
        CloudAltLabel.Text = "Cloud Alt:"
        '
        'CloudRotPeriodLabel
        '
        CloudRotPeriodLabel.AutoSize = True
        CloudRotPeriodLabel.Location = New System.Drawing.Point(246, 404)
        CloudRotPeriodLabel.Name = "CloudRotPeriodLabel"
        CloudRotPeriodLabel.Size = New System.Drawing.Size(90, 13)
        CloudRotPeriodLabel.TabIndex = 73
        CloudRotPeriodLabel.Text = "Cloud Rot Period:"
        '
        'CloudShadowDepthLabel
        '
        CloudShadowDepthLabel.AutoSize = True
        CloudShadowDepthLabel.Location = New System.Drawing.Point(225, 430)
        CloudShadowDepthLabel.Name = "CloudShadowDepthLabel"
        CloudShadowDepthLabel.Size = New System.Drawing.Size(111, 13)
        CloudShadowDepthLabel.TabIndex = 75
        CloudShadowDepthLabel.Text = "Cloud Shadow Depth:"
        '
        'CloudMicrotextureAltULabel
        '
        CloudMicrotextureAltULabel.AutoSize = True
        CloudMicrotextureAltULabel.Location = New System.Drawing.Point(212, 456)
        CloudMicrotextureAltULabel.Name = "CloudMicrotextureAltULabel"
        CloudMicrotextureAltULabel.Size = New System.Drawing.Size(122, 13)
        CloudMicrotextureAltULabel.TabIndex = 77
        CloudMicrotextureAltULabel.Text = "Cloud Microtexture Alt L:"
        '
        'CloudMicrotextureAltULabel1
        '
        CloudMicrotextureAltULabel1.AutoSize = True
        CloudMicrotextureAltULabel1.Location = New System.Drawing.Point(212, 482)
        CloudMicrotextureAltULabel1.Name = "CloudMicrotextureAltULabel1"
        CloudMicrotextureAltULabel1.Size = New System.Drawing.Size(124, 13)
        CloudMicrotextureAltULabel1.TabIndex = 79
        CloudMicrotextureAltULabel1.Text = "Cloud Microtexture Alt U:"
        '
        'NbrMoonsLabel
        '
        NbrMoonsLabel.AutoSize = True
        NbrMoonsLabel.Location = New System.Drawing.Point(274, 508)
        NbrMoonsLabel.Name = "NbrMoonsLabel"
        NbrMoonsLabel.Size = New System.Drawing.Size(62, 13)
        NbrMoonsLabel.TabIndex = 81
        NbrMoonsLabel.Text = "Nbr Moons:"
        '
        'RingsLLabel
        '
        RingsLLabel.AutoSize = True
        RingsLLabel.Location = New System.Drawing.Point(290, 534)
        RingsLLabel.Name = "RingsLLabel"
        RingsLLabel.Size = New System.Drawing.Size(46, 13)
        RingsLLabel.TabIndex = 83
        RingsLLabel.Text = "Rings L:"
        '
        'RingsULabel
        '
        RingsULabel.AutoSize = True
        RingsULabel.Location = New System.Drawing.Point(288, 560)
        RingsULabel.Name = "RingsULabel"
        RingsULabel.Size = New System.Drawing.Size(48, 13)
        RingsULabel.TabIndex = 85
        RingsULabel.Text = "Rings U:"
        '
        'Moon_IDXLabel
        '
        Moon_IDXLabel.AutoSize = True
        Moon_IDXLabel.Location = New System.Drawing.Point(32, 34)
        Moon_IDXLabel.Name = "Moon_IDXLabel"
        Moon_IDXLabel.Size = New System.Drawing.Size(58, 13)
        Moon_IDXLabel.TabIndex = 48
        Moon_IDXLabel.Text = "Moon IDX:"
        '
        'Planet_IDXLabel1
        '
        Planet_IDXLabel1.AutoSize = True
        Planet_IDXLabel1.Location = New System.Drawing.Point(29, 60)
        Planet_IDXLabel1.Name = "Planet_IDXLabel1"
        Planet_IDXLabel1.Size = New System.Drawing.Size(61, 13)
        Planet_IDXLabel1.TabIndex = 49
        Planet_IDXLabel1.Text = "Planet IDX:"
        '
        'Moon_NameLabel
        '
        Moon_NameLabel.AutoSize = True
        Moon_NameLabel.Location = New System.Drawing.Point(22, 86)
        Moon_NameLabel.Name = "Moon_NameLabel"
        Moon_NameLabel.Size = New System.Drawing.Size(68, 13)
        Moon_NameLabel.TabIndex = 50
        Moon_NameLabel.Text = "Moon Name:"
        '
        'EpochLabel1
        '
        EpochLabel1.AutoSize = True
        EpochLabel1.Location = New System.Drawing.Point(49, 112)
        EpochLabel1.Name = "EpochLabel1"
        EpochLabel1.Size = New System.Drawing.Size(41, 13)
        EpochLabel1.TabIndex = 51
        EpochLabel1.Text = "Epoch:"
        '
        'SemiMajorAxisLabel1
        '
        SemiMajorAxisLabel1.AutoSize = True
        SemiMajorAxisLabel1.Location = New System.Drawing.Point(6, 138)
        SemiMajorAxisLabel1.Name = "SemiMajorAxisLabel1"
        SemiMajorAxisLabel1.Size = New System.Drawing.Size(84, 13)
        SemiMajorAxisLabel1.TabIndex = 52
        SemiMajorAxisLabel1.Text = "Semi Major Axis:"
        '
        'InclinationLabel1
        '
        InclinationLabel1.AutoSize = True
        InclinationLabel1.Location = New System.Drawing.Point(32, 164)
        InclinationLabel1.Name = "InclinationLabel1"
        InclinationLabel1.Size = New System.Drawing.Size(58, 13)
        InclinationLabel1.TabIndex = 53
        InclinationLabel1.Text = "Inclination:"
        '
        'EccentrictyLabel1
        '
        EccentrictyLabel1.AutoSize = True
        EccentrictyLabel1.Location = New System.Drawing.Point(27, 191)
        EccentrictyLabel1.Name = "EccentrictyLabel1"
        EccentrictyLabel1.Size = New System.Drawing.Size(63, 13)
        EccentrictyLabel1.TabIndex = 54
        EccentrictyLabel1.Text = "Eccentricty:"
        '
        'LongPeriphelionLabel1
        '
        LongPeriphelionLabel1.AutoSize = True
        LongPeriphelionLabel1.Location = New System.Drawing.Point(1, 218)
        LongPeriphelionLabel1.Name = "LongPeriphelionLabel1"
        LongPeriphelionLabel1.Size = New System.Drawing.Size(89, 13)
        LongPeriphelionLabel1.TabIndex = 55
        LongPeriphelionLabel1.Text = "Long Periphelion:"
        '
        'LongAscNodeLabel1
        '
        LongAscNodeLabel1.AutoSize = True
        LongAscNodeLabel1.Location = New System.Drawing.Point(6, 248)
        LongAscNodeLabel1.Name = "LongAscNodeLabel1"
        LongAscNodeLabel1.Size = New System.Drawing.Size(84, 13)
        LongAscNodeLabel1.TabIndex = 56
        LongAscNodeLabel1.Text = "Long Asc Node:"
        '
        'MeanLongitudeLabel1
        '
        MeanLongitudeLabel1.AutoSize = True
        MeanLongitudeLabel1.Location = New System.Drawing.Point(3, 274)
        MeanLongitudeLabel1.Name = "MeanLongitudeLabel1"
        MeanLongitudeLabel1.Size = New System.Drawing.Size(87, 13)
        MeanLongitudeLabel1.TabIndex = 57
        MeanLongitudeLabel1.Text = "Mean Longitude:"
        '
        'MassLabel3
        '
        MassLabel3.AutoSize = True
        MassLabel3.Location = New System.Drawing.Point(55, 300)
        MassLabel3.Name = "MassLabel3"
        MassLabel3.Size = New System.Drawing.Size(35, 13)
        MassLabel3.TabIndex = 58
        MassLabel3.Text = "Mass:"
        '
        'SizeLabel1
        '
        SizeLabel1.AutoSize = True
        SizeLabel1.Location = New System.Drawing.Point(60, 405)
        SizeLabel1.Name = "SizeLabel1"
        SizeLabel1.Size = New System.Drawing.Size(30, 13)
        SizeLabel1.TabIndex = 59
        SizeLabel1.Text = "Size:"
        '
        'SidrealRotPeriodLabel1
        '
        SidrealRotPeriodLabel1.AutoSize = True
        SidrealRotPeriodLabel1.Location = New System.Drawing.Point(-5, 482)
        SidrealRotPeriodLabel1.Name = "SidrealRotPeriodLabel1"
        SidrealRotPeriodLabel1.Size = New System.Drawing.Size(95, 13)
        SidrealRotPeriodLabel1.TabIndex = 60
        SidrealRotPeriodLabel1.Text = "Sidreal Rot Period:"
        '
        'AtmPressure0Label1
        '
        AtmPressure0Label1.AutoSize = True
        AtmPressure0Label1.Location = New System.Drawing.Point(12, 508)
        AtmPressure0Label1.Name = "AtmPressure0Label1"
        AtmPressure0Label1.Size = New System.Drawing.Size(78, 13)
        AtmPressure0Label1.TabIndex = 61
        AtmPressure0Label1.Text = "Atm Pressure0:"
        '
        'AtmDensity0Label1
        '
        AtmDensity0Label1.AutoSize = True
        AtmDensity0Label1.Location = New System.Drawing.Point(18, 534)
        AtmDensity0Label1.Name = "AtmDensity0Label1"
        AtmDensity0Label1.Size = New System.Drawing.Size(72, 13)
        AtmDensity0Label1.TabIndex = 62
        AtmDensity0Label1.Text = "Atm Density0:"
        '
        'AtmGasConstantLabel1
        '
        AtmGasConstantLabel1.AutoSize = True
        AtmGasConstantLabel1.Location = New System.Drawing.Point(-5, 560)
        AtmGasConstantLabel1.Name = "AtmGasConstantLabel1"
        AtmGasConstantLabel1.Size = New System.Drawing.Size(95, 13)
        AtmGasConstantLabel1.TabIndex = 63
        AtmGasConstantLabel1.Text = "Atm Gas Constant:"
        '
        'AtmGammaLabel1
        '
        AtmGammaLabel1.AutoSize = True
        AtmGammaLabel1.Location = New System.Drawing.Point(262, 34)
        AtmGammaLabel1.Name = "AtmGammaLabel1"
        AtmGammaLabel1.Size = New System.Drawing.Size(67, 13)
        AtmGammaLabel1.TabIndex = 64
        AtmGammaLabel1.Text = "Atm Gamma:"
        '
        'AtmAltLimitLabel1
        '
        AtmAltLimitLabel1.AutoSize = True
        AtmAltLimitLabel1.Location = New System.Drawing.Point(262, 60)
        AtmAltLimitLabel1.Name = "AtmAltLimitLabel1"
        AtmAltLimitLabel1.Size = New System.Drawing.Size(67, 13)
        AtmAltLimitLabel1.TabIndex = 65
        AtmAltLimitLabel1.Text = "Atm Alt Limit:"
        '
        'AtmHorizonAltLabel1
        '
        AtmHorizonAltLabel1.AutoSize = True
        AtmHorizonAltLabel1.Location = New System.Drawing.Point(247, 86)
        AtmHorizonAltLabel1.Name = "AtmHorizonAltLabel1"
        AtmHorizonAltLabel1.Size = New System.Drawing.Size(82, 13)
        AtmHorizonAltLabel1.TabIndex = 66
        AtmHorizonAltLabel1.Text = "Atm Horizon Alt:"
        '
        'AtmHazeExtentLabel1
        '
        AtmHazeExtentLabel1.AutoSize = True
        AtmHazeExtentLabel1.Location = New System.Drawing.Point(240, 112)
        AtmHazeExtentLabel1.Name = "AtmHazeExtentLabel1"
        AtmHazeExtentLabel1.Size = New System.Drawing.Size(89, 13)
        AtmHazeExtentLabel1.TabIndex = 67
        AtmHazeExtentLabel1.Text = "Atm Haze Extent:"
        '
        'AtmHazeShiftLabel1
        '
        AtmHazeShiftLabel1.AutoSize = True
        AtmHazeShiftLabel1.Location = New System.Drawing.Point(249, 138)
        AtmHazeShiftLabel1.Name = "AtmHazeShiftLabel1"
        AtmHazeShiftLabel1.Size = New System.Drawing.Size(80, 13)
        AtmHazeShiftLabel1.TabIndex = 68
        AtmHazeShiftLabel1.Text = "Atm Haze Shift:"
        '
        'AtmColor_RLabel1
        '
        AtmColor_RLabel1.AutoSize = True
        AtmColor_RLabel1.Location = New System.Drawing.Point(262, 191)
        AtmColor_RLabel1.Name = "AtmColor_RLabel1"
        AtmColor_RLabel1.Size = New System.Drawing.Size(66, 13)
        AtmColor_RLabel1.TabIndex = 69
        AtmColor_RLabel1.Text = "Atm Color R:"
        '
        'AtmColor_GLabel1
        '
        AtmColor_GLabel1.AutoSize = True
        AtmColor_GLabel1.Location = New System.Drawing.Point(262, 217)
        AtmColor_GLabel1.Name = "AtmColor_GLabel1"
        AtmColor_GLabel1.Size = New System.Drawing.Size(66, 13)
        AtmColor_GLabel1.TabIndex = 70
        AtmColor_GLabel1.Text = "Atm Color G:"
        '
        'AtmColor_BLabel1
        '
        AtmColor_BLabel1.AutoSize = True
        AtmColor_BLabel1.Location = New System.Drawing.Point(263, 243)
        AtmColor_BLabel1.Name = "AtmColor_BLabel1"
        AtmColor_BLabel1.Size = New System.Drawing.Size(65, 13)
        AtmColor_BLabel1.TabIndex = 71
        AtmColor_BLabel1.Text = "Atm Color B:"
        '
        'AtmHazeColor_RLabel1
        '
        AtmHazeColor_RLabel1.AutoSize = True
        AtmHazeColor_RLabel1.Location = New System.Drawing.Point(234, 269)
        AtmHazeColor_RLabel1.Name = "AtmHazeColor_RLabel1"
        AtmHazeColor_RLabel1.Size = New System.Drawing.Size(94, 13)
        AtmHazeColor_RLabel1.TabIndex = 72
        AtmHazeColor_RLabel1.Text = "Atm Haze Color R:"
        '
        'AtmHazeColor_GLabel1
        '
        AtmHazeColor_GLabel1.AutoSize = True
        AtmHazeColor_GLabel1.Location = New System.Drawing.Point(234, 295)
        AtmHazeColor_GLabel1.Name = "AtmHazeColor_GLabel1"
        AtmHazeColor_GLabel1.Size = New System.Drawing.Size(94, 13)
        AtmHazeColor_GLabel1.TabIndex = 73
        AtmHazeColor_GLabel1.Text = "Atm Haze Color G:"
        '
        'AtmHazeColor_BLabel1
        '
        AtmHazeColor_BLabel1.AutoSize = True
        AtmHazeColor_BLabel1.Location = New System.Drawing.Point(235, 321)
        AtmHazeColor_BLabel1.Name = "AtmHazeColor_BLabel1"
        AtmHazeColor_BLabel1.Size = New System.Drawing.Size(93, 13)
        AtmHazeColor_BLabel1.TabIndex = 74
        AtmHazeColor_BLabel1.Text = "Atm Haze Color B:"
        '
        'CloudAltLabel1
        '
        CloudAltLabel1.AutoSize = True
        CloudAltLabel1.Location = New System.Drawing.Point(276, 348)
        CloudAltLabel1.Name = "CloudAltLabel1"
        CloudAltLabel1.Size = New System.Drawing.Size(52, 13)
        CloudAltLabel1.TabIndex = 75
        CloudAltLabel1.Text = "Cloud Alt:"
        '
        'CloudRotPeriodLabel1
        '
        CloudRotPeriodLabel1.AutoSize = True
        CloudRotPeriodLabel1.Location = New System.Drawing.Point(238, 375)
        CloudRotPeriodLabel1.Name = "CloudRotPeriodLabel1"
        CloudRotPeriodLabel1.Size = New System.Drawing.Size(90, 13)
        CloudRotPeriodLabel1.TabIndex = 76
        CloudRotPeriodLabel1.Text = "Cloud Rot Period:"
        '
        'CloudShadowDepthLabel1
        '
        CloudShadowDepthLabel1.AutoSize = True
        CloudShadowDepthLabel1.Location = New System.Drawing.Point(217, 405)
        CloudShadowDepthLabel1.Name = "CloudShadowDepthLabel1"
        CloudShadowDepthLabel1.Size = New System.Drawing.Size(111, 13)
        CloudShadowDepthLabel1.TabIndex = 77
        CloudShadowDepthLabel1.Text = "Cloud Shadow Depth:"
        '
        'CloudMicrotextureAltLLabel
        '
        CloudMicrotextureAltLLabel.AutoSize = True
        CloudMicrotextureAltLLabel.Location = New System.Drawing.Point(206, 431)
        CloudMicrotextureAltLLabel.Name = "CloudMicrotextureAltLLabel"
        CloudMicrotextureAltLLabel.Size = New System.Drawing.Size(122, 13)
        CloudMicrotextureAltLLabel.TabIndex = 78
        CloudMicrotextureAltLLabel.Text = "Cloud Microtexture Alt L:"
        '
        'CloudMicrotextureAltULabel2
        '
        CloudMicrotextureAltULabel2.AutoSize = True
        CloudMicrotextureAltULabel2.Location = New System.Drawing.Point(204, 457)
        CloudMicrotextureAltULabel2.Name = "CloudMicrotextureAltULabel2"
        CloudMicrotextureAltULabel2.Size = New System.Drawing.Size(124, 13)
        CloudMicrotextureAltULabel2.TabIndex = 79
        CloudMicrotextureAltULabel2.Text = "Cloud Microtexture Alt U:"
        '
        'AtmHazeDenLabel
        '
        AtmHazeDenLabel.AutoSize = True
        AtmHazeDenLabel.Location = New System.Drawing.Point(249, 164)
        AtmHazeDenLabel.Name = "AtmHazeDenLabel"
        AtmHazeDenLabel.Size = New System.Drawing.Size(79, 13)
        AtmHazeDenLabel.TabIndex = 80
        AtmHazeDenLabel.Text = "Atm Haze Den:"
        '
        'Stellar_TypeLabel1
        '
        Stellar_TypeLabel1.AutoSize = True
        Stellar_TypeLabel1.Location = New System.Drawing.Point(20, 111)
        Stellar_TypeLabel1.Name = "Stellar_TypeLabel1"
        Stellar_TypeLabel1.Size = New System.Drawing.Size(66, 13)
        Stellar_TypeLabel1.TabIndex = 22
        Stellar_TypeLabel1.Text = "Stellar Type:"
        '
        'AlbedoRLabel1
        '
        AlbedoRLabel1.AutoSize = True
        AlbedoRLabel1.Location = New System.Drawing.Point(36, 326)
        AlbedoRLabel1.Name = "AlbedoRLabel1"
        AlbedoRLabel1.Size = New System.Drawing.Size(54, 13)
        AlbedoRLabel1.TabIndex = 81
        AlbedoRLabel1.Text = "Albedo R:"
        '
        'AlbedoGLabel1
        '
        AlbedoGLabel1.AutoSize = True
        AlbedoGLabel1.Location = New System.Drawing.Point(36, 352)
        AlbedoGLabel1.Name = "AlbedoGLabel1"
        AlbedoGLabel1.Size = New System.Drawing.Size(54, 13)
        AlbedoGLabel1.TabIndex = 82
        AlbedoGLabel1.Text = "Albedo G:"
        '
        'AlbedoBLabel1
        '
        AlbedoBLabel1.AutoSize = True
        AlbedoBLabel1.Location = New System.Drawing.Point(37, 378)
        AlbedoBLabel1.Name = "AlbedoBLabel1"
        AlbedoBLabel1.Size = New System.Drawing.Size(53, 13)
        AlbedoBLabel1.TabIndex = 83
        AlbedoBLabel1.Text = "Albedo B:"
        '
        'ObliquityLabel1
        '
        ObliquityLabel1.AutoSize = True
        ObliquityLabel1.Location = New System.Drawing.Point(40, 430)
        ObliquityLabel1.Name = "ObliquityLabel1"
        ObliquityLabel1.Size = New System.Drawing.Size(50, 13)
        ObliquityLabel1.TabIndex = 84
        ObliquityLabel1.Text = "Obliquity:"
        '
        'LANLabel1
        '
        LANLabel1.AutoSize = True
        LANLabel1.Location = New System.Drawing.Point(59, 456)
        LANLabel1.Name = "LANLabel1"
        LANLabel1.Size = New System.Drawing.Size(31, 13)
        LANLabel1.TabIndex = 85
        LANLabel1.Text = "LAN:"
        '
        'LongAscNodeLabel2
        '
        LongAscNodeLabel2.AutoSize = True
        LongAscNodeLabel2.Location = New System.Drawing.Point(3, 266)
        LongAscNodeLabel2.Name = "LongAscNodeLabel2"
        LongAscNodeLabel2.Size = New System.Drawing.Size(84, 13)
        LongAscNodeLabel2.TabIndex = 23
        LongAscNodeLabel2.Text = "Long Asc Node:"
        '
        'LongPerihelionLabel
        '
        LongPerihelionLabel.AutoSize = True
        LongPerihelionLabel.Location = New System.Drawing.Point(4, 288)
        LongPerihelionLabel.Name = "LongPerihelionLabel"
        LongPerihelionLabel.Size = New System.Drawing.Size(83, 13)
        LongPerihelionLabel.TabIndex = 24
        LongPerihelionLabel.Text = "Long Perihelion:"
        '
        'MeanLongitudeLabel2
        '
        MeanLongitudeLabel2.AutoSize = True
        MeanLongitudeLabel2.Location = New System.Drawing.Point(0, 310)
        MeanLongitudeLabel2.Name = "MeanLongitudeLabel2"
        MeanLongitudeLabel2.Size = New System.Drawing.Size(87, 13)
        MeanLongitudeLabel2.TabIndex = 25
        MeanLongitudeLabel2.Text = "Mean Longitude:"
        '
        'SidRotPeriodLabel
        '
        SidRotPeriodLabel.AutoSize = True
        SidRotPeriodLabel.Location = New System.Drawing.Point(9, 333)
        SidRotPeriodLabel.Name = "SidRotPeriodLabel"
        SidRotPeriodLabel.Size = New System.Drawing.Size(78, 13)
        SidRotPeriodLabel.TabIndex = 26
        SidRotPeriodLabel.Text = "Sid Rot Period:"
        '
        'ObliquityLabel2
        '
        ObliquityLabel2.AutoSize = True
        ObliquityLabel2.Location = New System.Drawing.Point(37, 355)
        ObliquityLabel2.Name = "ObliquityLabel2"
        ObliquityLabel2.Size = New System.Drawing.Size(50, 13)
        ObliquityLabel2.TabIndex = 27
        ObliquityLabel2.Text = "Obliquity:"
        '
        'LANLabel2
        '
        LANLabel2.AutoSize = True
        LANLabel2.Location = New System.Drawing.Point(55, 377)
        LANLabel2.Name = "LANLabel2"
        LANLabel2.Size = New System.Drawing.Size(31, 13)
        LANLabel2.TabIndex = 29
        LANLabel2.Text = "LAN:"
        '
        'Star_TypeLabel
        '
        Star_TypeLabel.AutoSize = True
        Star_TypeLabel.Location = New System.Drawing.Point(31, 88)
        Star_TypeLabel.Name = "Star_TypeLabel"
        Star_TypeLabel.Size = New System.Drawing.Size(56, 13)
        Star_TypeLabel.TabIndex = 31
        Star_TypeLabel.Text = "Star Type:"
        '
        'System_NameLabel
        '
        System_NameLabel.AutoSize = True
        System_NameLabel.Location = New System.Drawing.Point(11, 66)
        System_NameLabel.Name = "System_NameLabel"
        System_NameLabel.Size = New System.Drawing.Size(75, 13)
        System_NameLabel.TabIndex = 33
        System_NameLabel.Text = "System Name:"
        '
        'Star_DataBindingSource
        '
        Me.Star_DataBindingSource.DataMember = "Star_Data"
        '
        'Stellar_TypeTextBox
        '
        Me.Stellar_TypeTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Stellar_TypeTextBox.Location = New System.Drawing.Point(97, 36)
        Me.Stellar_TypeTextBox.Name = "Stellar_TypeTextBox"
        Me.Stellar_TypeTextBox.ReadOnly = True
        Me.Stellar_TypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Stellar_TypeTextBox.TabIndex = 2
        Me.Stellar_TypeTextBox.TabStop = False
        '
        'MassTextBox
        '
        Me.MassTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MassTextBox.Location = New System.Drawing.Point(97, 62)
        Me.MassTextBox.Name = "MassTextBox"
        Me.MassTextBox.ReadOnly = True
        Me.MassTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MassTextBox.TabIndex = 4
        Me.MassTextBox.TabStop = False
        '
        'RadiusTextBox
        '
        Me.RadiusTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RadiusTextBox.Location = New System.Drawing.Point(97, 88)
        Me.RadiusTextBox.Name = "RadiusTextBox"
        Me.RadiusTextBox.ReadOnly = True
        Me.RadiusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RadiusTextBox.TabIndex = 6
        Me.RadiusTextBox.TabStop = False
        '
        'Star_ColorRTextBox
        '
        Me.Star_ColorRTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Star_ColorRTextBox.Location = New System.Drawing.Point(97, 114)
        Me.Star_ColorRTextBox.Name = "Star_ColorRTextBox"
        Me.Star_ColorRTextBox.ReadOnly = True
        Me.Star_ColorRTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Star_ColorRTextBox.TabIndex = 8
        Me.Star_ColorRTextBox.TabStop = False
        '
        'Star_ColorBTextBox
        '
        Me.Star_ColorBTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Star_ColorBTextBox.Location = New System.Drawing.Point(97, 140)
        Me.Star_ColorBTextBox.Name = "Star_ColorBTextBox"
        Me.Star_ColorBTextBox.ReadOnly = True
        Me.Star_ColorBTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Star_ColorBTextBox.TabIndex = 10
        Me.Star_ColorBTextBox.TabStop = False
        '
        'Star_ColorGTextBox
        '
        Me.Star_ColorGTextBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Star_ColorGTextBox.Location = New System.Drawing.Point(97, 166)
        Me.Star_ColorGTextBox.Name = "Star_ColorGTextBox"
        Me.Star_ColorGTextBox.ReadOnly = True
        Me.Star_ColorGTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Star_ColorGTextBox.TabIndex = 12
        Me.Star_ColorGTextBox.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.StellarTypeComboBox)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Stellar_TypeTextBox)
        Me.Panel1.Controls.Add(Star_ColorGLabel)
        Me.Panel1.Controls.Add(Stellar_TypeLabel)
        Me.Panel1.Controls.Add(Me.Star_ColorGTextBox)
        Me.Panel1.Controls.Add(Me.MassTextBox)
        Me.Panel1.Controls.Add(Star_ColorBLabel)
        Me.Panel1.Controls.Add(MassLabel)
        Me.Panel1.Controls.Add(Me.Star_ColorBTextBox)
        Me.Panel1.Controls.Add(Me.RadiusTextBox)
        Me.Panel1.Controls.Add(Star_ColorRLabel)
        Me.Panel1.Controls.Add(RadiusLabel)
        Me.Panel1.Controls.Add(Me.Star_ColorRTextBox)
        Me.Panel1.Location = New System.Drawing.Point(9, 144)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(203, 200)
        Me.Panel1.TabIndex = 7
        '
        'StellarTypeComboBox
        '
        Me.StellarTypeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.StellarTypeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.StellarTypeComboBox.FormattingEnabled = True
        Me.StellarTypeComboBox.Location = New System.Drawing.Point(100, 35)
        Me.StellarTypeComboBox.Name = "StellarTypeComboBox"
        Me.StellarTypeComboBox.Size = New System.Drawing.Size(100, 21)
        Me.StellarTypeComboBox.TabIndex = 0
        Me.StellarTypeComboBox.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(67, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Star Details"
        '
        'StarsBindingSource
        '
        Me.StarsBindingSource.DataMember = "Stars"
        '
        'Star_CoordTextBox
        '
        Me.Star_CoordTextBox.Location = New System.Drawing.Point(92, 19)
        Me.Star_CoordTextBox.Name = "Star_CoordTextBox"
        Me.Star_CoordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Star_CoordTextBox.TabIndex = 14
        '
        'Star_NameTextBox
        '
        Me.Star_NameTextBox.Location = New System.Drawing.Point(92, 40)
        Me.Star_NameTextBox.Name = "Star_NameTextBox"
        Me.Star_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Star_NameTextBox.TabIndex = 15
        '
        'MassTextBox1
        '
        Me.MassTextBox1.Location = New System.Drawing.Point(92, 130)
        Me.MassTextBox1.Name = "MassTextBox1"
        Me.MassTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.MassTextBox1.TabIndex = 16
        '
        'RadiusTextBox1
        '
        Me.RadiusTextBox1.Location = New System.Drawing.Point(92, 152)
        Me.RadiusTextBox1.Name = "RadiusTextBox1"
        Me.RadiusTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.RadiusTextBox1.TabIndex = 17
        '
        'Star_ColorRTextBox1
        '
        Me.Star_ColorRTextBox1.Location = New System.Drawing.Point(93, 174)
        Me.Star_ColorRTextBox1.Name = "Star_ColorRTextBox1"
        Me.Star_ColorRTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Star_ColorRTextBox1.TabIndex = 18
        '
        'Star_ColorBTextBox1
        '
        Me.Star_ColorBTextBox1.Location = New System.Drawing.Point(93, 196)
        Me.Star_ColorBTextBox1.Name = "Star_ColorBTextBox1"
        Me.Star_ColorBTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Star_ColorBTextBox1.TabIndex = 19
        '
        'Star_ColorGTextBox1
        '
        Me.Star_ColorGTextBox1.Location = New System.Drawing.Point(93, 218)
        Me.Star_ColorGTextBox1.Name = "Star_ColorGTextBox1"
        Me.Star_ColorGTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Star_ColorGTextBox1.TabIndex = 20
        '
        'NbrPlanetsTextBox
        '
        Me.NbrPlanetsTextBox.Location = New System.Drawing.Point(93, 240)
        Me.NbrPlanetsTextBox.Name = "NbrPlanetsTextBox"
        Me.NbrPlanetsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NbrPlanetsTextBox.TabIndex = 21
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(System_NameLabel)
        Me.Panel2.Controls.Add(Me.System_NameTextBox)
        Me.Panel2.Controls.Add(Star_TypeLabel)
        Me.Panel2.Controls.Add(Me.Star_TypeTextBox)
        Me.Panel2.Controls.Add(LANLabel2)
        Me.Panel2.Controls.Add(Me.LANTextBox2)
        Me.Panel2.Controls.Add(ObliquityLabel2)
        Me.Panel2.Controls.Add(Me.ObliquityTextBox2)
        Me.Panel2.Controls.Add(SidRotPeriodLabel)
        Me.Panel2.Controls.Add(Me.SidRotPeriodTextBox)
        Me.Panel2.Controls.Add(MeanLongitudeLabel2)
        Me.Panel2.Controls.Add(Me.MeanLongitudeTextBox2)
        Me.Panel2.Controls.Add(LongPerihelionLabel)
        Me.Panel2.Controls.Add(Me.LongPerihelionTextBox)
        Me.Panel2.Controls.Add(LongAscNodeLabel2)
        Me.Panel2.Controls.Add(Me.LongAscNodeTextBox2)
        Me.Panel2.Controls.Add(Stellar_TypeLabel1)
        Me.Panel2.Controls.Add(Me.Stellar_TypeTextBox1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Star_NameTextBox)
        Me.Panel2.Controls.Add(NbrPlanetsLabel)
        Me.Panel2.Controls.Add(Me.Star_CoordTextBox)
        Me.Panel2.Controls.Add(Me.NbrPlanetsTextBox)
        Me.Panel2.Controls.Add(Star_CoordLabel)
        Me.Panel2.Controls.Add(Star_ColorGLabel1)
        Me.Panel2.Controls.Add(Star_NameLabel)
        Me.Panel2.Controls.Add(Me.Star_ColorGTextBox1)
        Me.Panel2.Controls.Add(Me.MassTextBox1)
        Me.Panel2.Controls.Add(Star_ColorBLabel1)
        Me.Panel2.Controls.Add(MassLabel1)
        Me.Panel2.Controls.Add(Me.Star_ColorBTextBox1)
        Me.Panel2.Controls.Add(Me.RadiusTextBox1)
        Me.Panel2.Controls.Add(Star_ColorRLabel1)
        Me.Panel2.Controls.Add(RadiusLabel1)
        Me.Panel2.Controls.Add(Me.Star_ColorRTextBox1)
        Me.Panel2.Location = New System.Drawing.Point(9, 345)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(261, 414)
        Me.Panel2.TabIndex = 22
        '
        'System_NameTextBox
        '
        Me.System_NameTextBox.Location = New System.Drawing.Point(92, 63)
        Me.System_NameTextBox.Name = "System_NameTextBox"
        Me.System_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.System_NameTextBox.TabIndex = 34
        '
        'Star_TypeTextBox
        '
        Me.Star_TypeTextBox.Location = New System.Drawing.Point(93, 85)
        Me.Star_TypeTextBox.Name = "Star_TypeTextBox"
        Me.Star_TypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Star_TypeTextBox.TabIndex = 32
        '
        'LANTextBox2
        '
        Me.LANTextBox2.Location = New System.Drawing.Point(92, 374)
        Me.LANTextBox2.Name = "LANTextBox2"
        Me.LANTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.LANTextBox2.TabIndex = 30
        '
        'ObliquityTextBox2
        '
        Me.ObliquityTextBox2.Location = New System.Drawing.Point(93, 352)
        Me.ObliquityTextBox2.Name = "ObliquityTextBox2"
        Me.ObliquityTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.ObliquityTextBox2.TabIndex = 28
        '
        'SidRotPeriodTextBox
        '
        Me.SidRotPeriodTextBox.Location = New System.Drawing.Point(93, 330)
        Me.SidRotPeriodTextBox.Name = "SidRotPeriodTextBox"
        Me.SidRotPeriodTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SidRotPeriodTextBox.TabIndex = 27
        '
        'MeanLongitudeTextBox2
        '
        Me.MeanLongitudeTextBox2.Location = New System.Drawing.Point(93, 307)
        Me.MeanLongitudeTextBox2.Name = "MeanLongitudeTextBox2"
        Me.MeanLongitudeTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.MeanLongitudeTextBox2.TabIndex = 26
        '
        'LongPerihelionTextBox
        '
        Me.LongPerihelionTextBox.Location = New System.Drawing.Point(93, 285)
        Me.LongPerihelionTextBox.Name = "LongPerihelionTextBox"
        Me.LongPerihelionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LongPerihelionTextBox.TabIndex = 25
        '
        'LongAscNodeTextBox2
        '
        Me.LongAscNodeTextBox2.Location = New System.Drawing.Point(93, 263)
        Me.LongAscNodeTextBox2.Name = "LongAscNodeTextBox2"
        Me.LongAscNodeTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.LongAscNodeTextBox2.TabIndex = 24
        '
        'Stellar_TypeTextBox1
        '
        Me.Stellar_TypeTextBox1.Location = New System.Drawing.Point(92, 108)
        Me.Stellar_TypeTextBox1.Name = "Stellar_TypeTextBox1"
        Me.Stellar_TypeTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Stellar_TypeTextBox1.TabIndex = 23
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(49, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "System Details"
        '
        'PlanetsBindingSource
        '
        Me.PlanetsBindingSource.DataSource = Me.StarsBindingSource
        '
        'Planet_IDXTextBox
        '
        Me.Planet_IDXTextBox.Location = New System.Drawing.Point(104, 31)
        Me.Planet_IDXTextBox.Name = "Planet_IDXTextBox"
        Me.Planet_IDXTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Planet_IDXTextBox.TabIndex = 23
        '
        'Star_CoordTextBox1
        '
        Me.Star_CoordTextBox1.Location = New System.Drawing.Point(104, 57)
        Me.Star_CoordTextBox1.Name = "Star_CoordTextBox1"
        Me.Star_CoordTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Star_CoordTextBox1.TabIndex = 24
        '
        'Planet_NameTextBox
        '
        Me.Planet_NameTextBox.Location = New System.Drawing.Point(104, 83)
        Me.Planet_NameTextBox.Name = "Planet_NameTextBox"
        Me.Planet_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Planet_NameTextBox.TabIndex = 25
        '
        'EpochTextBox
        '
        Me.EpochTextBox.Location = New System.Drawing.Point(104, 109)
        Me.EpochTextBox.Name = "EpochTextBox"
        Me.EpochTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EpochTextBox.TabIndex = 26
        '
        'SemiMajorAxisTextBox
        '
        Me.SemiMajorAxisTextBox.Location = New System.Drawing.Point(104, 136)
        Me.SemiMajorAxisTextBox.Name = "SemiMajorAxisTextBox"
        Me.SemiMajorAxisTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SemiMajorAxisTextBox.TabIndex = 27
        '
        'EccentrictyTextBox
        '
        Me.EccentrictyTextBox.Location = New System.Drawing.Point(104, 165)
        Me.EccentrictyTextBox.Name = "EccentrictyTextBox"
        Me.EccentrictyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EccentrictyTextBox.TabIndex = 28
        '
        'InclinationTextBox
        '
        Me.InclinationTextBox.Location = New System.Drawing.Point(104, 193)
        Me.InclinationTextBox.Name = "InclinationTextBox"
        Me.InclinationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InclinationTextBox.TabIndex = 29
        '
        'LongPeriphelionTextBox
        '
        Me.LongPeriphelionTextBox.Location = New System.Drawing.Point(104, 219)
        Me.LongPeriphelionTextBox.Name = "LongPeriphelionTextBox"
        Me.LongPeriphelionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LongPeriphelionTextBox.TabIndex = 30
        '
        'LongAscNodeTextBox
        '
        Me.LongAscNodeTextBox.Location = New System.Drawing.Point(104, 245)
        Me.LongAscNodeTextBox.Name = "LongAscNodeTextBox"
        Me.LongAscNodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LongAscNodeTextBox.TabIndex = 31
        '
        'MeanLongitudeTextBox
        '
        Me.MeanLongitudeTextBox.Location = New System.Drawing.Point(104, 271)
        Me.MeanLongitudeTextBox.Name = "MeanLongitudeTextBox"
        Me.MeanLongitudeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MeanLongitudeTextBox.TabIndex = 32
        '
        'MassTextBox2
        '
        Me.MassTextBox2.Location = New System.Drawing.Point(104, 297)
        Me.MassTextBox2.Name = "MassTextBox2"
        Me.MassTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.MassTextBox2.TabIndex = 33
        '
        'SizeTextBox
        '
        Me.SizeTextBox.Location = New System.Drawing.Point(104, 323)
        Me.SizeTextBox.Name = "SizeTextBox"
        Me.SizeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SizeTextBox.TabIndex = 34
        '
        'JCoeffTextBox
        '
        Me.JCoeffTextBox.Location = New System.Drawing.Point(104, 349)
        Me.JCoeffTextBox.Name = "JCoeffTextBox"
        Me.JCoeffTextBox.Size = New System.Drawing.Size(100, 20)
        Me.JCoeffTextBox.TabIndex = 35
        '
        'AlbedoRTextBox
        '
        Me.AlbedoRTextBox.Location = New System.Drawing.Point(104, 375)
        Me.AlbedoRTextBox.Name = "AlbedoRTextBox"
        Me.AlbedoRTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AlbedoRTextBox.TabIndex = 36
        '
        'AlbedoGTextBox
        '
        Me.AlbedoGTextBox.Location = New System.Drawing.Point(104, 401)
        Me.AlbedoGTextBox.Name = "AlbedoGTextBox"
        Me.AlbedoGTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AlbedoGTextBox.TabIndex = 37
        '
        'AlbedoBTextBox
        '
        Me.AlbedoBTextBox.Location = New System.Drawing.Point(104, 427)
        Me.AlbedoBTextBox.Name = "AlbedoBTextBox"
        Me.AlbedoBTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AlbedoBTextBox.TabIndex = 38
        '
        'SidrealRotPeriodTextBox
        '
        Me.SidrealRotPeriodTextBox.Location = New System.Drawing.Point(104, 453)
        Me.SidrealRotPeriodTextBox.Name = "SidrealRotPeriodTextBox"
        Me.SidrealRotPeriodTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SidrealRotPeriodTextBox.TabIndex = 39
        '
        'SidrealOffTextBox
        '
        Me.SidrealOffTextBox.Location = New System.Drawing.Point(104, 479)
        Me.SidrealOffTextBox.Name = "SidrealOffTextBox"
        Me.SidrealOffTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SidrealOffTextBox.TabIndex = 40
        '
        'ObliquityTextBox
        '
        Me.ObliquityTextBox.Location = New System.Drawing.Point(104, 505)
        Me.ObliquityTextBox.Name = "ObliquityTextBox"
        Me.ObliquityTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ObliquityTextBox.TabIndex = 41
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(RingsULabel)
        Me.Panel3.Controls.Add(Me.RingsUTextBox)
        Me.Panel3.Controls.Add(RingsLLabel)
        Me.Panel3.Controls.Add(Me.RingsLTextBox)
        Me.Panel3.Controls.Add(NbrMoonsLabel)
        Me.Panel3.Controls.Add(Me.NbrMoonsTextBox)
        Me.Panel3.Controls.Add(CloudMicrotextureAltULabel1)
        Me.Panel3.Controls.Add(Me.CloudMicrotextureAltUTextBox)
        Me.Panel3.Controls.Add(CloudMicrotextureAltULabel)
        Me.Panel3.Controls.Add(Me.CloudMicrotextureAltLTextBox)
        Me.Panel3.Controls.Add(CloudShadowDepthLabel)
        Me.Panel3.Controls.Add(Me.CloudShadowDepthTextBox)
        Me.Panel3.Controls.Add(CloudRotPeriodLabel)
        Me.Panel3.Controls.Add(Me.CloudRotPeriodTextBox)
        Me.Panel3.Controls.Add(CloudAltLabel)
        Me.Panel3.Controls.Add(Me.CloudAltTextBox)
        Me.Panel3.Controls.Add(AtmHazeExtentLabel)
        Me.Panel3.Controls.Add(Me.AtmHazeExtentTextBox)
        Me.Panel3.Controls.Add(AtmHazeDensLabel)
        Me.Panel3.Controls.Add(Me.AtmHazeDensTextBox)
        Me.Panel3.Controls.Add(AtmHazeColor_BLabel)
        Me.Panel3.Controls.Add(Me.AtmHazeColor_BTextBox)
        Me.Panel3.Controls.Add(AtmHazeColor_GLabel)
        Me.Panel3.Controls.Add(Me.AtmHazeColor_GTextBox)
        Me.Panel3.Controls.Add(AtmHazeColor_RLabel)
        Me.Panel3.Controls.Add(Me.AtmHazeColor_RTextBox)
        Me.Panel3.Controls.Add(AtmColor_BLabel)
        Me.Panel3.Controls.Add(Me.AtmColor_BTextBox)
        Me.Panel3.Controls.Add(AtmColor_GLabel)
        Me.Panel3.Controls.Add(Me.AtmColor_GTextBox)
        Me.Panel3.Controls.Add(AtmColor_RLabel)
        Me.Panel3.Controls.Add(Me.AtmColor_RTextBox)
        Me.Panel3.Controls.Add(AtmHazeShiftLabel)
        Me.Panel3.Controls.Add(Me.AtmHazeShiftTextBox)
        Me.Panel3.Controls.Add(AtmHorizonAltLabel)
        Me.Panel3.Controls.Add(Me.AtmHorizonAltTextBox)
        Me.Panel3.Controls.Add(AtmAltLimitLabel)
        Me.Panel3.Controls.Add(Me.AtmAltLimitTextBox)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(AtmGammaLabel)
        Me.Panel3.Controls.Add(Me.AtmGammaTextBox)
        Me.Panel3.Controls.Add(AtmGasConstantLabel)
        Me.Panel3.Controls.Add(Me.AtmGasConstantTextBox)
        Me.Panel3.Controls.Add(AtmDensity0Label)
        Me.Panel3.Controls.Add(Me.AtmDensity0TextBox)
        Me.Panel3.Controls.Add(AtmPressure0Label)
        Me.Panel3.Controls.Add(Me.AtmPressure0TextBox)
        Me.Panel3.Controls.Add(LANLabel)
        Me.Panel3.Controls.Add(Me.LANTextBox)
        Me.Panel3.Controls.Add(Me.Planet_IDXTextBox)
        Me.Panel3.Controls.Add(ObliquityLabel)
        Me.Panel3.Controls.Add(Planet_IDXLabel)
        Me.Panel3.Controls.Add(Me.ObliquityTextBox)
        Me.Panel3.Controls.Add(Me.Star_CoordTextBox1)
        Me.Panel3.Controls.Add(SidrealOffLabel)
        Me.Panel3.Controls.Add(Star_CoordLabel1)
        Me.Panel3.Controls.Add(Me.SidrealOffTextBox)
        Me.Panel3.Controls.Add(Me.Planet_NameTextBox)
        Me.Panel3.Controls.Add(SidrealRotPeriodLabel)
        Me.Panel3.Controls.Add(Planet_NameLabel)
        Me.Panel3.Controls.Add(Me.SidrealRotPeriodTextBox)
        Me.Panel3.Controls.Add(Me.EpochTextBox)
        Me.Panel3.Controls.Add(AlbedoBLabel)
        Me.Panel3.Controls.Add(EpochLabel)
        Me.Panel3.Controls.Add(Me.AlbedoBTextBox)
        Me.Panel3.Controls.Add(Me.SemiMajorAxisTextBox)
        Me.Panel3.Controls.Add(AlbedoGLabel)
        Me.Panel3.Controls.Add(SemiMajorAxisLabel)
        Me.Panel3.Controls.Add(Me.AlbedoGTextBox)
        Me.Panel3.Controls.Add(Me.EccentrictyTextBox)
        Me.Panel3.Controls.Add(AlbedoRLabel)
        Me.Panel3.Controls.Add(EccentrictyLabel)
        Me.Panel3.Controls.Add(Me.AlbedoRTextBox)
        Me.Panel3.Controls.Add(Me.InclinationTextBox)
        Me.Panel3.Controls.Add(JCoeffLabel)
        Me.Panel3.Controls.Add(InclinationLabel)
        Me.Panel3.Controls.Add(Me.JCoeffTextBox)
        Me.Panel3.Controls.Add(Me.LongPeriphelionTextBox)
        Me.Panel3.Controls.Add(SizeLabel)
        Me.Panel3.Controls.Add(LongPeriphelionLabel)
        Me.Panel3.Controls.Add(Me.SizeTextBox)
        Me.Panel3.Controls.Add(Me.LongAscNodeTextBox)
        Me.Panel3.Controls.Add(MassLabel2)
        Me.Panel3.Controls.Add(LongAscNodeLabel)
        Me.Panel3.Controls.Add(Me.MassTextBox2)
        Me.Panel3.Controls.Add(Me.MeanLongitudeTextBox)
        Me.Panel3.Controls.Add(MeanLongitudeLabel)
        Me.Panel3.Location = New System.Drawing.Point(289, 33)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(452, 613)
        Me.Panel3.TabIndex = 42
        '
        'RingsUTextBox
        '
        Me.RingsUTextBox.Location = New System.Drawing.Point(342, 557)
        Me.RingsUTextBox.Name = "RingsUTextBox"
        Me.RingsUTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RingsUTextBox.TabIndex = 86
        '
        'RingsLTextBox
        '
        Me.RingsLTextBox.Location = New System.Drawing.Point(342, 531)
        Me.RingsLTextBox.Name = "RingsLTextBox"
        Me.RingsLTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RingsLTextBox.TabIndex = 84
        '
        'NbrMoonsTextBox
        '
        Me.NbrMoonsTextBox.Location = New System.Drawing.Point(342, 505)
        Me.NbrMoonsTextBox.Name = "NbrMoonsTextBox"
        Me.NbrMoonsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NbrMoonsTextBox.TabIndex = 82
        '
        'CloudMicrotextureAltUTextBox
        '
        Me.CloudMicrotextureAltUTextBox.Location = New System.Drawing.Point(342, 479)
        Me.CloudMicrotextureAltUTextBox.Name = "CloudMicrotextureAltUTextBox"
        Me.CloudMicrotextureAltUTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CloudMicrotextureAltUTextBox.TabIndex = 80
        '
        'CloudMicrotextureAltLTextBox
        '
        Me.CloudMicrotextureAltLTextBox.Location = New System.Drawing.Point(342, 453)
        Me.CloudMicrotextureAltLTextBox.Name = "CloudMicrotextureAltLTextBox"
        Me.CloudMicrotextureAltLTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CloudMicrotextureAltLTextBox.TabIndex = 78
        '
        'CloudShadowDepthTextBox
        '
        Me.CloudShadowDepthTextBox.Location = New System.Drawing.Point(342, 427)
        Me.CloudShadowDepthTextBox.Name = "CloudShadowDepthTextBox"
        Me.CloudShadowDepthTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CloudShadowDepthTextBox.TabIndex = 76
        '
        'CloudRotPeriodTextBox
        '
        Me.CloudRotPeriodTextBox.Location = New System.Drawing.Point(342, 401)
        Me.CloudRotPeriodTextBox.Name = "CloudRotPeriodTextBox"
        Me.CloudRotPeriodTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CloudRotPeriodTextBox.TabIndex = 74
        '
        'CloudAltTextBox
        '
        Me.CloudAltTextBox.Location = New System.Drawing.Point(342, 375)
        Me.CloudAltTextBox.Name = "CloudAltTextBox"
        Me.CloudAltTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CloudAltTextBox.TabIndex = 72
        '
        'AtmHazeExtentTextBox
        '
        Me.AtmHazeExtentTextBox.Location = New System.Drawing.Point(342, 349)
        Me.AtmHazeExtentTextBox.Name = "AtmHazeExtentTextBox"
        Me.AtmHazeExtentTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeExtentTextBox.TabIndex = 70
        '
        'AtmHazeDensTextBox
        '
        Me.AtmHazeDensTextBox.Location = New System.Drawing.Point(342, 323)
        Me.AtmHazeDensTextBox.Name = "AtmHazeDensTextBox"
        Me.AtmHazeDensTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeDensTextBox.TabIndex = 68
        '
        'AtmHazeColor_BTextBox
        '
        Me.AtmHazeColor_BTextBox.Location = New System.Drawing.Point(342, 297)
        Me.AtmHazeColor_BTextBox.Name = "AtmHazeColor_BTextBox"
        Me.AtmHazeColor_BTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeColor_BTextBox.TabIndex = 66
        '
        'AtmHazeColor_GTextBox
        '
        Me.AtmHazeColor_GTextBox.Location = New System.Drawing.Point(342, 274)
        Me.AtmHazeColor_GTextBox.Name = "AtmHazeColor_GTextBox"
        Me.AtmHazeColor_GTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeColor_GTextBox.TabIndex = 64
        '
        'AtmHazeColor_RTextBox
        '
        Me.AtmHazeColor_RTextBox.Location = New System.Drawing.Point(342, 245)
        Me.AtmHazeColor_RTextBox.Name = "AtmHazeColor_RTextBox"
        Me.AtmHazeColor_RTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeColor_RTextBox.TabIndex = 62
        '
        'AtmColor_BTextBox
        '
        Me.AtmColor_BTextBox.Location = New System.Drawing.Point(342, 215)
        Me.AtmColor_BTextBox.Name = "AtmColor_BTextBox"
        Me.AtmColor_BTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmColor_BTextBox.TabIndex = 60
        '
        'AtmColor_GTextBox
        '
        Me.AtmColor_GTextBox.Location = New System.Drawing.Point(342, 188)
        Me.AtmColor_GTextBox.Name = "AtmColor_GTextBox"
        Me.AtmColor_GTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmColor_GTextBox.TabIndex = 58
        '
        'AtmColor_RTextBox
        '
        Me.AtmColor_RTextBox.Location = New System.Drawing.Point(342, 161)
        Me.AtmColor_RTextBox.Name = "AtmColor_RTextBox"
        Me.AtmColor_RTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmColor_RTextBox.TabIndex = 56
        '
        'AtmHazeShiftTextBox
        '
        Me.AtmHazeShiftTextBox.Location = New System.Drawing.Point(342, 135)
        Me.AtmHazeShiftTextBox.Name = "AtmHazeShiftTextBox"
        Me.AtmHazeShiftTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeShiftTextBox.TabIndex = 54
        '
        'AtmHorizonAltTextBox
        '
        Me.AtmHorizonAltTextBox.Location = New System.Drawing.Point(342, 109)
        Me.AtmHorizonAltTextBox.Name = "AtmHorizonAltTextBox"
        Me.AtmHorizonAltTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHorizonAltTextBox.TabIndex = 52
        '
        'AtmAltLimitTextBox
        '
        Me.AtmAltLimitTextBox.Location = New System.Drawing.Point(342, 83)
        Me.AtmAltLimitTextBox.Name = "AtmAltLimitTextBox"
        Me.AtmAltLimitTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmAltLimitTextBox.TabIndex = 50
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(196, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Planet Details"
        '
        'AtmGammaTextBox
        '
        Me.AtmGammaTextBox.Location = New System.Drawing.Point(342, 57)
        Me.AtmGammaTextBox.Name = "AtmGammaTextBox"
        Me.AtmGammaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmGammaTextBox.TabIndex = 47
        '
        'AtmGasConstantTextBox
        '
        Me.AtmGasConstantTextBox.Location = New System.Drawing.Point(342, 31)
        Me.AtmGasConstantTextBox.Name = "AtmGasConstantTextBox"
        Me.AtmGasConstantTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmGasConstantTextBox.TabIndex = 45
        '
        'AtmDensity0TextBox
        '
        Me.AtmDensity0TextBox.Location = New System.Drawing.Point(104, 583)
        Me.AtmDensity0TextBox.Name = "AtmDensity0TextBox"
        Me.AtmDensity0TextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmDensity0TextBox.TabIndex = 44
        '
        'AtmPressure0TextBox
        '
        Me.AtmPressure0TextBox.Location = New System.Drawing.Point(104, 557)
        Me.AtmPressure0TextBox.Name = "AtmPressure0TextBox"
        Me.AtmPressure0TextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmPressure0TextBox.TabIndex = 43
        '
        'LANTextBox
        '
        Me.LANTextBox.Location = New System.Drawing.Point(104, 531)
        Me.LANTextBox.Name = "LANTextBox"
        Me.LANTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LANTextBox.TabIndex = 42
        '
        'Open
        '
        Me.Open.Location = New System.Drawing.Point(68, 8)
        Me.Open.Name = "Open"
        Me.Open.Size = New System.Drawing.Size(75, 23)
        Me.Open.TabIndex = 43
        Me.Open.Text = "Open"
        Me.Open.UseVisualStyleBackColor = True
        '
        'DatabasePath
        '
        Me.DatabasePath.Location = New System.Drawing.Point(9, 51)
        Me.DatabasePath.Name = "DatabasePath"
        Me.DatabasePath.Size = New System.Drawing.Size(249, 20)
        Me.DatabasePath.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(79, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "Database path"
        '
        'Create
        '
        Me.Create.Location = New System.Drawing.Point(68, 109)
        Me.Create.Name = "Create"
        Me.Create.Size = New System.Drawing.Size(75, 23)
        Me.Create.TabIndex = 5
        Me.Create.Text = "Create"
        Me.Create.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(LANLabel1)
        Me.Panel4.Controls.Add(Me.LANTextBox1)
        Me.Panel4.Controls.Add(ObliquityLabel1)
        Me.Panel4.Controls.Add(Me.ObliquityTextBox1)
        Me.Panel4.Controls.Add(AlbedoBLabel1)
        Me.Panel4.Controls.Add(Me.AlbedoBTextBox1)
        Me.Panel4.Controls.Add(AlbedoGLabel1)
        Me.Panel4.Controls.Add(Me.AlbedoGTextBox1)
        Me.Panel4.Controls.Add(AlbedoRLabel1)
        Me.Panel4.Controls.Add(Me.AlbedoRTextBox1)
        Me.Panel4.Controls.Add(AtmHazeDenLabel)
        Me.Panel4.Controls.Add(Me.AtmHazeDenTextBox)
        Me.Panel4.Controls.Add(CloudMicrotextureAltULabel2)
        Me.Panel4.Controls.Add(Me.CloudMicrotextureAltUTextBox1)
        Me.Panel4.Controls.Add(CloudMicrotextureAltLLabel)
        Me.Panel4.Controls.Add(Me.CloudMicrotextureAltLTextBox1)
        Me.Panel4.Controls.Add(CloudShadowDepthLabel1)
        Me.Panel4.Controls.Add(Me.CloudShadowDepthTextBox1)
        Me.Panel4.Controls.Add(CloudRotPeriodLabel1)
        Me.Panel4.Controls.Add(Me.CloudRotPeriodTextBox1)
        Me.Panel4.Controls.Add(CloudAltLabel1)
        Me.Panel4.Controls.Add(Me.CloudAltTextBox1)
        Me.Panel4.Controls.Add(AtmHazeColor_BLabel1)
        Me.Panel4.Controls.Add(Me.AtmHazeColor_BTextBox1)
        Me.Panel4.Controls.Add(AtmHazeColor_GLabel1)
        Me.Panel4.Controls.Add(Me.AtmHazeColor_GTextBox1)
        Me.Panel4.Controls.Add(AtmHazeColor_RLabel1)
        Me.Panel4.Controls.Add(Me.AtmHazeColor_RTextBox1)
        Me.Panel4.Controls.Add(AtmColor_BLabel1)
        Me.Panel4.Controls.Add(Me.AtmColor_BTextBox1)
        Me.Panel4.Controls.Add(AtmColor_GLabel1)
        Me.Panel4.Controls.Add(Me.AtmColor_GTextBox1)
        Me.Panel4.Controls.Add(AtmColor_RLabel1)
        Me.Panel4.Controls.Add(Me.AtmColor_RTextBox1)
        Me.Panel4.Controls.Add(AtmHazeShiftLabel1)
        Me.Panel4.Controls.Add(Me.AtmHazeShiftTextBox1)
        Me.Panel4.Controls.Add(AtmHazeExtentLabel1)
        Me.Panel4.Controls.Add(Me.AtmHazeExtentTextBox1)
        Me.Panel4.Controls.Add(AtmHorizonAltLabel1)
        Me.Panel4.Controls.Add(Me.AtmHorizonAltTextBox1)
        Me.Panel4.Controls.Add(AtmAltLimitLabel1)
        Me.Panel4.Controls.Add(Me.AtmAltLimitTextBox1)
        Me.Panel4.Controls.Add(AtmGammaLabel1)
        Me.Panel4.Controls.Add(Me.AtmGammaTextBox1)
        Me.Panel4.Controls.Add(AtmGasConstantLabel1)
        Me.Panel4.Controls.Add(Me.AtmGasConstantTextBox1)
        Me.Panel4.Controls.Add(AtmDensity0Label1)
        Me.Panel4.Controls.Add(Me.AtmDensity0TextBox1)
        Me.Panel4.Controls.Add(AtmPressure0Label1)
        Me.Panel4.Controls.Add(Me.AtmPressure0TextBox1)
        Me.Panel4.Controls.Add(SidrealRotPeriodLabel1)
        Me.Panel4.Controls.Add(Me.SidrealRotPeriodTextBox1)
        Me.Panel4.Controls.Add(SizeLabel1)
        Me.Panel4.Controls.Add(Me.SizeTextBox1)
        Me.Panel4.Controls.Add(MassLabel3)
        Me.Panel4.Controls.Add(Me.MassTextBox3)
        Me.Panel4.Controls.Add(MeanLongitudeLabel1)
        Me.Panel4.Controls.Add(Me.MeanLongitudeTextBox1)
        Me.Panel4.Controls.Add(LongAscNodeLabel1)
        Me.Panel4.Controls.Add(Me.LongAscNodeTextBox1)
        Me.Panel4.Controls.Add(LongPeriphelionLabel1)
        Me.Panel4.Controls.Add(Me.LongPeriphelionTextBox1)
        Me.Panel4.Controls.Add(EccentrictyLabel1)
        Me.Panel4.Controls.Add(Me.EccentrictyTextBox1)
        Me.Panel4.Controls.Add(InclinationLabel1)
        Me.Panel4.Controls.Add(Me.InclinationTextBox1)
        Me.Panel4.Controls.Add(SemiMajorAxisLabel1)
        Me.Panel4.Controls.Add(Me.SemiMajorAxisTextBox1)
        Me.Panel4.Controls.Add(EpochLabel1)
        Me.Panel4.Controls.Add(Me.EpochTextBox1)
        Me.Panel4.Controls.Add(Moon_NameLabel)
        Me.Panel4.Controls.Add(Me.Moon_NameTextBox)
        Me.Panel4.Controls.Add(Planet_IDXLabel1)
        Me.Panel4.Controls.Add(Me.Planet_IDXTextBox1)
        Me.Panel4.Controls.Add(Moon_IDXLabel)
        Me.Panel4.Controls.Add(Me.Moon_IDXTextBox)
        Me.Panel4.Controls.Add(Me.Label24)
        Me.Panel4.Location = New System.Drawing.Point(743, 33)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(455, 613)
        Me.Panel4.TabIndex = 87
        '
        'LANTextBox1
        '
        Me.LANTextBox1.Location = New System.Drawing.Point(96, 453)
        Me.LANTextBox1.Name = "LANTextBox1"
        Me.LANTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LANTextBox1.TabIndex = 86
        '
        'ObliquityTextBox1
        '
        Me.ObliquityTextBox1.Location = New System.Drawing.Point(96, 427)
        Me.ObliquityTextBox1.Name = "ObliquityTextBox1"
        Me.ObliquityTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.ObliquityTextBox1.TabIndex = 85
        '
        'AlbedoBTextBox1
        '
        Me.AlbedoBTextBox1.Location = New System.Drawing.Point(96, 375)
        Me.AlbedoBTextBox1.Name = "AlbedoBTextBox1"
        Me.AlbedoBTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AlbedoBTextBox1.TabIndex = 84
        '
        'AlbedoGTextBox1
        '
        Me.AlbedoGTextBox1.Location = New System.Drawing.Point(96, 349)
        Me.AlbedoGTextBox1.Name = "AlbedoGTextBox1"
        Me.AlbedoGTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AlbedoGTextBox1.TabIndex = 83
        '
        'AlbedoRTextBox1
        '
        Me.AlbedoRTextBox1.Location = New System.Drawing.Point(96, 323)
        Me.AlbedoRTextBox1.Name = "AlbedoRTextBox1"
        Me.AlbedoRTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AlbedoRTextBox1.TabIndex = 82
        '
        'AtmHazeDenTextBox
        '
        Me.AtmHazeDenTextBox.Location = New System.Drawing.Point(334, 161)
        Me.AtmHazeDenTextBox.Name = "AtmHazeDenTextBox"
        Me.AtmHazeDenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeDenTextBox.TabIndex = 81
        '
        'CloudMicrotextureAltUTextBox1
        '
        Me.CloudMicrotextureAltUTextBox1.Location = New System.Drawing.Point(334, 454)
        Me.CloudMicrotextureAltUTextBox1.Name = "CloudMicrotextureAltUTextBox1"
        Me.CloudMicrotextureAltUTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CloudMicrotextureAltUTextBox1.TabIndex = 80
        '
        'CloudMicrotextureAltLTextBox1
        '
        Me.CloudMicrotextureAltLTextBox1.Location = New System.Drawing.Point(334, 428)
        Me.CloudMicrotextureAltLTextBox1.Name = "CloudMicrotextureAltLTextBox1"
        Me.CloudMicrotextureAltLTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CloudMicrotextureAltLTextBox1.TabIndex = 79
        '
        'CloudShadowDepthTextBox1
        '
        Me.CloudShadowDepthTextBox1.Location = New System.Drawing.Point(334, 402)
        Me.CloudShadowDepthTextBox1.Name = "CloudShadowDepthTextBox1"
        Me.CloudShadowDepthTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CloudShadowDepthTextBox1.TabIndex = 78
        '
        'CloudRotPeriodTextBox1
        '
        Me.CloudRotPeriodTextBox1.Location = New System.Drawing.Point(334, 372)
        Me.CloudRotPeriodTextBox1.Name = "CloudRotPeriodTextBox1"
        Me.CloudRotPeriodTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CloudRotPeriodTextBox1.TabIndex = 77
        '
        'CloudAltTextBox1
        '
        Me.CloudAltTextBox1.Location = New System.Drawing.Point(334, 345)
        Me.CloudAltTextBox1.Name = "CloudAltTextBox1"
        Me.CloudAltTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CloudAltTextBox1.TabIndex = 76
        '
        'AtmHazeColor_BTextBox1
        '
        Me.AtmHazeColor_BTextBox1.Location = New System.Drawing.Point(334, 318)
        Me.AtmHazeColor_BTextBox1.Name = "AtmHazeColor_BTextBox1"
        Me.AtmHazeColor_BTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeColor_BTextBox1.TabIndex = 75
        '
        'AtmHazeColor_GTextBox1
        '
        Me.AtmHazeColor_GTextBox1.Location = New System.Drawing.Point(334, 292)
        Me.AtmHazeColor_GTextBox1.Name = "AtmHazeColor_GTextBox1"
        Me.AtmHazeColor_GTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeColor_GTextBox1.TabIndex = 74
        '
        'AtmHazeColor_RTextBox1
        '
        Me.AtmHazeColor_RTextBox1.Location = New System.Drawing.Point(334, 266)
        Me.AtmHazeColor_RTextBox1.Name = "AtmHazeColor_RTextBox1"
        Me.AtmHazeColor_RTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeColor_RTextBox1.TabIndex = 73
        '
        'AtmColor_BTextBox1
        '
        Me.AtmColor_BTextBox1.Location = New System.Drawing.Point(334, 240)
        Me.AtmColor_BTextBox1.Name = "AtmColor_BTextBox1"
        Me.AtmColor_BTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmColor_BTextBox1.TabIndex = 72
        '
        'AtmColor_GTextBox1
        '
        Me.AtmColor_GTextBox1.Location = New System.Drawing.Point(334, 214)
        Me.AtmColor_GTextBox1.Name = "AtmColor_GTextBox1"
        Me.AtmColor_GTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmColor_GTextBox1.TabIndex = 71
        '
        'AtmColor_RTextBox1
        '
        Me.AtmColor_RTextBox1.Location = New System.Drawing.Point(334, 188)
        Me.AtmColor_RTextBox1.Name = "AtmColor_RTextBox1"
        Me.AtmColor_RTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmColor_RTextBox1.TabIndex = 70
        '
        'AtmHazeShiftTextBox1
        '
        Me.AtmHazeShiftTextBox1.Location = New System.Drawing.Point(335, 135)
        Me.AtmHazeShiftTextBox1.Name = "AtmHazeShiftTextBox1"
        Me.AtmHazeShiftTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeShiftTextBox1.TabIndex = 69
        '
        'AtmHazeExtentTextBox1
        '
        Me.AtmHazeExtentTextBox1.Location = New System.Drawing.Point(335, 109)
        Me.AtmHazeExtentTextBox1.Name = "AtmHazeExtentTextBox1"
        Me.AtmHazeExtentTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmHazeExtentTextBox1.TabIndex = 68
        '
        'AtmHorizonAltTextBox1
        '
        Me.AtmHorizonAltTextBox1.Location = New System.Drawing.Point(335, 83)
        Me.AtmHorizonAltTextBox1.Name = "AtmHorizonAltTextBox1"
        Me.AtmHorizonAltTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmHorizonAltTextBox1.TabIndex = 67
        '
        'AtmAltLimitTextBox1
        '
        Me.AtmAltLimitTextBox1.Location = New System.Drawing.Point(335, 57)
        Me.AtmAltLimitTextBox1.Name = "AtmAltLimitTextBox1"
        Me.AtmAltLimitTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmAltLimitTextBox1.TabIndex = 66
        '
        'AtmGammaTextBox1
        '
        Me.AtmGammaTextBox1.Location = New System.Drawing.Point(335, 31)
        Me.AtmGammaTextBox1.Name = "AtmGammaTextBox1"
        Me.AtmGammaTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmGammaTextBox1.TabIndex = 65
        '
        'AtmGasConstantTextBox1
        '
        Me.AtmGasConstantTextBox1.Location = New System.Drawing.Point(96, 557)
        Me.AtmGasConstantTextBox1.Name = "AtmGasConstantTextBox1"
        Me.AtmGasConstantTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmGasConstantTextBox1.TabIndex = 64
        '
        'AtmDensity0TextBox1
        '
        Me.AtmDensity0TextBox1.Location = New System.Drawing.Point(96, 531)
        Me.AtmDensity0TextBox1.Name = "AtmDensity0TextBox1"
        Me.AtmDensity0TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmDensity0TextBox1.TabIndex = 63
        '
        'AtmPressure0TextBox1
        '
        Me.AtmPressure0TextBox1.Location = New System.Drawing.Point(96, 505)
        Me.AtmPressure0TextBox1.Name = "AtmPressure0TextBox1"
        Me.AtmPressure0TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.AtmPressure0TextBox1.TabIndex = 62
        '
        'SidrealRotPeriodTextBox1
        '
        Me.SidrealRotPeriodTextBox1.Location = New System.Drawing.Point(96, 479)
        Me.SidrealRotPeriodTextBox1.Name = "SidrealRotPeriodTextBox1"
        Me.SidrealRotPeriodTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.SidrealRotPeriodTextBox1.TabIndex = 61
        '
        'SizeTextBox1
        '
        Me.SizeTextBox1.Location = New System.Drawing.Point(96, 402)
        Me.SizeTextBox1.Name = "SizeTextBox1"
        Me.SizeTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.SizeTextBox1.TabIndex = 60
        '
        'MassTextBox3
        '
        Me.MassTextBox3.Location = New System.Drawing.Point(96, 297)
        Me.MassTextBox3.Name = "MassTextBox3"
        Me.MassTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.MassTextBox3.TabIndex = 59
        '
        'MeanLongitudeTextBox1
        '
        Me.MeanLongitudeTextBox1.Location = New System.Drawing.Point(96, 271)
        Me.MeanLongitudeTextBox1.Name = "MeanLongitudeTextBox1"
        Me.MeanLongitudeTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.MeanLongitudeTextBox1.TabIndex = 58
        '
        'LongAscNodeTextBox1
        '
        Me.LongAscNodeTextBox1.Location = New System.Drawing.Point(96, 245)
        Me.LongAscNodeTextBox1.Name = "LongAscNodeTextBox1"
        Me.LongAscNodeTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LongAscNodeTextBox1.TabIndex = 57
        '
        'LongPeriphelionTextBox1
        '
        Me.LongPeriphelionTextBox1.Location = New System.Drawing.Point(96, 215)
        Me.LongPeriphelionTextBox1.Name = "LongPeriphelionTextBox1"
        Me.LongPeriphelionTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LongPeriphelionTextBox1.TabIndex = 56
        '
        'EccentrictyTextBox1
        '
        Me.EccentrictyTextBox1.Location = New System.Drawing.Point(96, 188)
        Me.EccentrictyTextBox1.Name = "EccentrictyTextBox1"
        Me.EccentrictyTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.EccentrictyTextBox1.TabIndex = 55
        '
        'InclinationTextBox1
        '
        Me.InclinationTextBox1.Location = New System.Drawing.Point(96, 161)
        Me.InclinationTextBox1.Name = "InclinationTextBox1"
        Me.InclinationTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.InclinationTextBox1.TabIndex = 54
        '
        'SemiMajorAxisTextBox1
        '
        Me.SemiMajorAxisTextBox1.Location = New System.Drawing.Point(96, 135)
        Me.SemiMajorAxisTextBox1.Name = "SemiMajorAxisTextBox1"
        Me.SemiMajorAxisTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.SemiMajorAxisTextBox1.TabIndex = 53
        '
        'EpochTextBox1
        '
        Me.EpochTextBox1.Location = New System.Drawing.Point(96, 109)
        Me.EpochTextBox1.Name = "EpochTextBox1"
        Me.EpochTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.EpochTextBox1.TabIndex = 52
        '
        'Moon_NameTextBox
        '
        Me.Moon_NameTextBox.Location = New System.Drawing.Point(96, 83)
        Me.Moon_NameTextBox.Name = "Moon_NameTextBox"
        Me.Moon_NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Moon_NameTextBox.TabIndex = 51
        '
        'Planet_IDXTextBox1
        '
        Me.Planet_IDXTextBox1.Location = New System.Drawing.Point(96, 57)
        Me.Planet_IDXTextBox1.Name = "Planet_IDXTextBox1"
        Me.Planet_IDXTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Planet_IDXTextBox1.TabIndex = 50
        '
        'Moon_IDXTextBox
        '
        Me.Moon_IDXTextBox.Location = New System.Drawing.Point(96, 31)
        Me.Moon_IDXTextBox.Name = "Moon_IDXTextBox"
        Me.Moon_IDXTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Moon_IDXTextBox.TabIndex = 49
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(196, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(81, 13)
        Me.Label24.TabIndex = 48
        Me.Label24.Text = "Moon Details"
        '
        'MoonsBindingSource
        '
        Me.MoonsBindingSource.DataSource = Me.PlanetsBindingSource
        '
        'MaxStarsText
        '
        Me.MaxStarsText.Location = New System.Drawing.Point(70, 81)
        Me.MaxStarsText.Name = "MaxStarsText"
        Me.MaxStarsText.Size = New System.Drawing.Size(100, 20)
        Me.MaxStarsText.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Max Stars:"
        '
        'PrintConfCtrl
        '
        Me.PrintConfCtrl.Location = New System.Drawing.Point(171, 108)
        Me.PrintConfCtrl.Name = "PrintConfCtrl"
        Me.PrintConfCtrl.Size = New System.Drawing.Size(75, 23)
        Me.PrintConfCtrl.TabIndex = 6
        Me.PrintConfCtrl.Text = "Print Conf"
        Me.PrintConfCtrl.UseVisualStyleBackColor = True
        Me.PrintConfCtrl.Visible = False
        '
        'ProgressBox1
        '
        Me.ProgressBox1.Location = New System.Drawing.Point(158, 8)
        Me.ProgressBox1.Name = "ProgressBox1"
        Me.ProgressBox1.Size = New System.Drawing.Size(100, 20)
        Me.ProgressBox1.TabIndex = 0
        '
        'SelRandom
        '
        Me.SelRandom.AutoSize = True
        Me.SelRandom.Checked = True
        Me.SelRandom.Location = New System.Drawing.Point(218, 145)
        Me.SelRandom.Name = "SelRandom"
        Me.SelRandom.Size = New System.Drawing.Size(65, 17)
        Me.SelRandom.TabIndex = 3
        Me.SelRandom.TabStop = True
        Me.SelRandom.Text = "Random"
        Me.SelRandom.UseVisualStyleBackColor = True
        '
        'SelCustom
        '
        Me.SelCustom.AutoSize = True
        Me.SelCustom.Location = New System.Drawing.Point(218, 168)
        Me.SelCustom.Name = "SelCustom"
        Me.SelCustom.Size = New System.Drawing.Size(60, 17)
        Me.SelCustom.TabIndex = 4
        Me.SelCustom.Text = "Custom"
        Me.SelCustom.UseVisualStyleBackColor = True
        '
        'CreateStars
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1259, 746)
        Me.Controls.Add(Me.SelCustom)
        Me.Controls.Add(Me.SelRandom)
        Me.Controls.Add(Me.ProgressBox1)
        Me.Controls.Add(Me.PrintConfCtrl)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.MaxStarsText)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Create)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DatabasePath)
        Me.Controls.Add(Me.Open)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "CreateStars"
        Me.Text = "Create Stars"
        CType(Me.Star_DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.StarsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PlanetsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.MoonsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
