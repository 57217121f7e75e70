<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SystemTextures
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
        Dim Planet_TypeLabel As System.Windows.Forms.Label
        Dim Planet_NbrLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Moon_NbrLabel As System.Windows.Forms.Label
        Dim Moon_TypeLabel As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label49 As System.Windows.Forms.Label
        Dim Label50 As System.Windows.Forms.Label
        Dim Label51 As System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label
        Dim Label53 As System.Windows.Forms.Label
        Dim Label54 As System.Windows.Forms.Label
        Dim Label55 As System.Windows.Forms.Label
        Dim Label56 As System.Windows.Forms.Label
        Dim Label57 As System.Windows.Forms.Label
        Dim Label58 As System.Windows.Forms.Label
        Dim Label59 As System.Windows.Forms.Label
        Dim Label60 As System.Windows.Forms.Label
        Dim Label61 As System.Windows.Forms.Label
        Dim Label62 As System.Windows.Forms.Label
        Me.Planet_NamesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Moon_Type_22 = New System.Windows.Forms.TextBox()
        Me.Moon_NamesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Moon_Nbr_22 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_21 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_21 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_20 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_20 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_19 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_19 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_18 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_18 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_17 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_17 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_16 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_16 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_15 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_15 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_14 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_14 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_13 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_13 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_12 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_12 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_11 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_11 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_10 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_10 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_9 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_9 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_8 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_8 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_7 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_7 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_6 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_6 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_5 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_5 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_4 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_4 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_3 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_3 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_2 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_2 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_1 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_1 = New System.Windows.Forms.TextBox()
        Me.Moon_Type_0 = New System.Windows.Forms.TextBox()
        Me.Moon_Nbr_0 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Planet_Type_8 = New System.Windows.Forms.TextBox()
        Me.Planet_Nbr_8 = New System.Windows.Forms.TextBox()
        Me.Planet_Type_7 = New System.Windows.Forms.TextBox()
        Me.Planet_Nbr_7 = New System.Windows.Forms.TextBox()
        Me.Planet_Type_6 = New System.Windows.Forms.TextBox()
        Me.Planet_Nbr_6 = New System.Windows.Forms.TextBox()
        Me.Planet_Type_5 = New System.Windows.Forms.TextBox()
        Me.Planet_Nbr_5 = New System.Windows.Forms.TextBox()
        Me.Planet_Type_4 = New System.Windows.Forms.TextBox()
        Me.Planet_Nbr_4 = New System.Windows.Forms.TextBox()
        Me.Planet_Type_3 = New System.Windows.Forms.TextBox()
        Me.Planet_Nbr_3 = New System.Windows.Forms.TextBox()
        Me.Planet_Type_2 = New System.Windows.Forms.TextBox()
        Me.Planet_Nbr_2 = New System.Windows.Forms.TextBox()
        Me.Planet_Type_1 = New System.Windows.Forms.TextBox()
        Me.Planet_Nbr_1 = New System.Windows.Forms.TextBox()
        Me.Planet_Type_0 = New System.Windows.Forms.TextBox()
        Me.Planet_Nbr_0 = New System.Windows.Forms.TextBox()
        Me.DataBasePath = New System.Windows.Forms.TextBox()
        Me.Open = New System.Windows.Forms.Button()
        Me.PlanetRadio = New System.Windows.Forms.RadioButton()
        Me.MoonRadio = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Nbr_In = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Type_In = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CancelBtn = New System.Windows.Forms.Button()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.SaveButn = New System.Windows.Forms.Button()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.FindTButn = New System.Windows.Forms.Button()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.FindNButn = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.NextButn = New System.Windows.Forms.Button()
        Me.PrevButn = New System.Windows.Forms.Button()
        Me.AddRec = New System.Windows.Forms.Button()
        Me.ModRec = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.SelectPath = New System.Windows.Forms.Button()
        Me.RootPathText = New System.Windows.Forms.TextBox()
        Planet_TypeLabel = New System.Windows.Forms.Label()
        Planet_NbrLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Moon_NbrLabel = New System.Windows.Forms.Label()
        Moon_TypeLabel = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label35 = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label46 = New System.Windows.Forms.Label()
        Label47 = New System.Windows.Forms.Label()
        Label48 = New System.Windows.Forms.Label()
        Label49 = New System.Windows.Forms.Label()
        Label50 = New System.Windows.Forms.Label()
        Label51 = New System.Windows.Forms.Label()
        Label52 = New System.Windows.Forms.Label()
        Label53 = New System.Windows.Forms.Label()
        Label54 = New System.Windows.Forms.Label()
        Label55 = New System.Windows.Forms.Label()
        Label56 = New System.Windows.Forms.Label()
        Label57 = New System.Windows.Forms.Label()
        Label58 = New System.Windows.Forms.Label()
        Label59 = New System.Windows.Forms.Label()
        Label60 = New System.Windows.Forms.Label()
        Label61 = New System.Windows.Forms.Label()
        Label62 = New System.Windows.Forms.Label()
        CType(Me.Planet_NamesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Moon_NamesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Planet_TypeLabel
        '
        Planet_TypeLabel.AutoSize = True
        Planet_TypeLabel.Location = New System.Drawing.Point(124, 22)
        Planet_TypeLabel.Name = "Planet_TypeLabel"
        Planet_TypeLabel.Size = New System.Drawing.Size(67, 13)
        Planet_TypeLabel.TabIndex = 6
        Planet_TypeLabel.Text = "Planet Type:"
        '
        'Planet_NbrLabel
        '
        Planet_NbrLabel.AutoSize = True
        Planet_NbrLabel.Location = New System.Drawing.Point(8, 22)
        Planet_NbrLabel.Name = "Planet_NbrLabel"
        Planet_NbrLabel.Size = New System.Drawing.Size(60, 13)
        Planet_NbrLabel.TabIndex = 4
        Planet_NbrLabel.Text = "Planet Nbr:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(124, 48)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(67, 13)
        Label1.TabIndex = 10
        Label1.Text = "Planet Type:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(8, 48)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(60, 13)
        Label2.TabIndex = 8
        Label2.Text = "Planet Nbr:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(124, 74)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(67, 13)
        Label3.TabIndex = 14
        Label3.Text = "Planet Type:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(8, 74)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(60, 13)
        Label4.TabIndex = 12
        Label4.Text = "Planet Nbr:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(124, 100)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(67, 13)
        Label5.TabIndex = 18
        Label5.Text = "Planet Type:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(8, 100)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(60, 13)
        Label6.TabIndex = 16
        Label6.Text = "Planet Nbr:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(124, 128)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(67, 13)
        Label7.TabIndex = 22
        Label7.Text = "Planet Type:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(8, 128)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(60, 13)
        Label8.TabIndex = 20
        Label8.Text = "Planet Nbr:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(124, 156)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(67, 13)
        Label9.TabIndex = 26
        Label9.Text = "Planet Type:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(8, 156)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(60, 13)
        Label10.TabIndex = 24
        Label10.Text = "Planet Nbr:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(124, 184)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(67, 13)
        Label11.TabIndex = 30
        Label11.Text = "Planet Type:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(8, 184)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(60, 13)
        Label12.TabIndex = 28
        Label12.Text = "Planet Nbr:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(124, 212)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(67, 13)
        Label13.TabIndex = 34
        Label13.Text = "Planet Type:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(8, 212)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(60, 13)
        Label14.TabIndex = 32
        Label14.Text = "Planet Nbr:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(124, 238)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(67, 13)
        Label15.TabIndex = 38
        Label15.Text = "Planet Type:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(8, 238)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(60, 13)
        Label16.TabIndex = 36
        Label16.Text = "Planet Nbr:"
        '
        'Moon_NbrLabel
        '
        Moon_NbrLabel.AutoSize = True
        Moon_NbrLabel.Location = New System.Drawing.Point(9, 22)
        Moon_NbrLabel.Name = "Moon_NbrLabel"
        Moon_NbrLabel.Size = New System.Drawing.Size(57, 13)
        Moon_NbrLabel.TabIndex = 0
        Moon_NbrLabel.Text = "Moon Nbr:"
        '
        'Moon_TypeLabel
        '
        Moon_TypeLabel.AutoSize = True
        Moon_TypeLabel.Location = New System.Drawing.Point(116, 22)
        Moon_TypeLabel.Name = "Moon_TypeLabel"
        Moon_TypeLabel.Size = New System.Drawing.Size(64, 13)
        Moon_TypeLabel.TabIndex = 2
        Moon_TypeLabel.Text = "Moon Type:"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(116, 48)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(64, 13)
        Label17.TabIndex = 6
        Label17.Text = "Moon Type:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(9, 48)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(57, 13)
        Label18.TabIndex = 4
        Label18.Text = "Moon Nbr:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(116, 74)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(64, 13)
        Label19.TabIndex = 10
        Label19.Text = "Moon Type:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(9, 74)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(57, 13)
        Label20.TabIndex = 8
        Label20.Text = "Moon Nbr:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(116, 100)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(64, 13)
        Label21.TabIndex = 14
        Label21.Text = "Moon Type:"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(9, 100)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(57, 13)
        Label22.TabIndex = 12
        Label22.Text = "Moon Nbr:"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(116, 128)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(64, 13)
        Label23.TabIndex = 18
        Label23.Text = "Moon Type:"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(9, 128)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(57, 13)
        Label24.TabIndex = 16
        Label24.Text = "Moon Nbr:"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(116, 156)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(64, 13)
        Label25.TabIndex = 22
        Label25.Text = "Moon Type:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(9, 156)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(57, 13)
        Label26.TabIndex = 20
        Label26.Text = "Moon Nbr:"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(116, 184)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(64, 13)
        Label27.TabIndex = 26
        Label27.Text = "Moon Type:"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(9, 184)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(57, 13)
        Label28.TabIndex = 24
        Label28.Text = "Moon Nbr:"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(116, 212)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(64, 13)
        Label29.TabIndex = 30
        Label29.Text = "Moon Type:"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(9, 212)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(57, 13)
        Label30.TabIndex = 28
        Label30.Text = "Moon Nbr:"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(116, 238)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(64, 13)
        Label31.TabIndex = 34
        Label31.Text = "Moon Type:"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(9, 238)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(57, 13)
        Label32.TabIndex = 32
        Label32.Text = "Moon Nbr:"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(116, 264)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(64, 13)
        Label33.TabIndex = 38
        Label33.Text = "Moon Type:"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(9, 264)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(57, 13)
        Label34.TabIndex = 36
        Label34.Text = "Moon Nbr:"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(116, 290)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(64, 13)
        Label35.TabIndex = 42
        Label35.Text = "Moon Type:"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(9, 290)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(57, 13)
        Label36.TabIndex = 40
        Label36.Text = "Moon Nbr:"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(116, 316)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(64, 13)
        Label37.TabIndex = 46
        Label37.Text = "Moon Type:"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(9, 316)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(57, 13)
        Label38.TabIndex = 44
        Label38.Text = "Moon Nbr:"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(407, 290)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(64, 13)
        Label41.TabIndex = 90
        Label41.Text = "Moon Type:"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(300, 290)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(57, 13)
        Label42.TabIndex = 88
        Label42.Text = "Moon Nbr:"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Location = New System.Drawing.Point(407, 264)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(64, 13)
        Label43.TabIndex = 86
        Label43.Text = "Moon Type:"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(300, 264)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(57, 13)
        Label44.TabIndex = 84
        Label44.Text = "Moon Nbr:"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(407, 238)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(64, 13)
        Label45.TabIndex = 82
        Label45.Text = "Moon Type:"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(300, 238)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(57, 13)
        Label46.TabIndex = 80
        Label46.Text = "Moon Nbr:"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(407, 212)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(64, 13)
        Label47.TabIndex = 78
        Label47.Text = "Moon Type:"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(300, 212)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(57, 13)
        Label48.TabIndex = 76
        Label48.Text = "Moon Nbr:"
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(407, 184)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(64, 13)
        Label49.TabIndex = 74
        Label49.Text = "Moon Type:"
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(300, 184)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(57, 13)
        Label50.TabIndex = 72
        Label50.Text = "Moon Nbr:"
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(407, 156)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(64, 13)
        Label51.TabIndex = 70
        Label51.Text = "Moon Type:"
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(300, 156)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(57, 13)
        Label52.TabIndex = 68
        Label52.Text = "Moon Nbr:"
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(407, 128)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(64, 13)
        Label53.TabIndex = 66
        Label53.Text = "Moon Type:"
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(300, 128)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(57, 13)
        Label54.TabIndex = 64
        Label54.Text = "Moon Nbr:"
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(407, 100)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(64, 13)
        Label55.TabIndex = 62
        Label55.Text = "Moon Type:"
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(300, 100)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(57, 13)
        Label56.TabIndex = 60
        Label56.Text = "Moon Nbr:"
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Location = New System.Drawing.Point(407, 74)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(64, 13)
        Label57.TabIndex = 58
        Label57.Text = "Moon Type:"
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(300, 74)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(57, 13)
        Label58.TabIndex = 56
        Label58.Text = "Moon Nbr:"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Location = New System.Drawing.Point(407, 48)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(64, 13)
        Label59.TabIndex = 54
        Label59.Text = "Moon Type:"
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(300, 48)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(57, 13)
        Label60.TabIndex = 52
        Label60.Text = "Moon Nbr:"
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Location = New System.Drawing.Point(407, 22)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(64, 13)
        Label61.TabIndex = 50
        Label61.Text = "Moon Type:"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Location = New System.Drawing.Point(300, 22)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(57, 13)
        Label62.TabIndex = 48
        Label62.Text = "Moon Nbr:"
        '
        'Planet_NamesBindingSource
        '
        Me.Planet_NamesBindingSource.DataMember = "Planet_Names"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(927, 380)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Default Textures"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(7, 15)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(180, 13)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "Default textures can not be modified."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Label41)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_22)
        Me.GroupBox3.Controls.Add(Label42)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_22)
        Me.GroupBox3.Controls.Add(Label43)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_21)
        Me.GroupBox3.Controls.Add(Label44)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_21)
        Me.GroupBox3.Controls.Add(Label45)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_20)
        Me.GroupBox3.Controls.Add(Label46)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_20)
        Me.GroupBox3.Controls.Add(Label47)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_19)
        Me.GroupBox3.Controls.Add(Label48)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_19)
        Me.GroupBox3.Controls.Add(Label49)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_18)
        Me.GroupBox3.Controls.Add(Label50)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_18)
        Me.GroupBox3.Controls.Add(Label51)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_17)
        Me.GroupBox3.Controls.Add(Label52)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_17)
        Me.GroupBox3.Controls.Add(Label53)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_16)
        Me.GroupBox3.Controls.Add(Label54)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_16)
        Me.GroupBox3.Controls.Add(Label55)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_15)
        Me.GroupBox3.Controls.Add(Label56)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_15)
        Me.GroupBox3.Controls.Add(Label57)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_14)
        Me.GroupBox3.Controls.Add(Label58)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_14)
        Me.GroupBox3.Controls.Add(Label59)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_13)
        Me.GroupBox3.Controls.Add(Label60)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_13)
        Me.GroupBox3.Controls.Add(Label61)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_12)
        Me.GroupBox3.Controls.Add(Label62)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_12)
        Me.GroupBox3.Controls.Add(Label37)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_11)
        Me.GroupBox3.Controls.Add(Label38)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_11)
        Me.GroupBox3.Controls.Add(Label35)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_10)
        Me.GroupBox3.Controls.Add(Label36)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_10)
        Me.GroupBox3.Controls.Add(Label33)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_9)
        Me.GroupBox3.Controls.Add(Label34)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_9)
        Me.GroupBox3.Controls.Add(Label31)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_8)
        Me.GroupBox3.Controls.Add(Label32)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_8)
        Me.GroupBox3.Controls.Add(Label29)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_7)
        Me.GroupBox3.Controls.Add(Label30)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_7)
        Me.GroupBox3.Controls.Add(Label27)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_6)
        Me.GroupBox3.Controls.Add(Label28)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_6)
        Me.GroupBox3.Controls.Add(Label25)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_5)
        Me.GroupBox3.Controls.Add(Label26)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_5)
        Me.GroupBox3.Controls.Add(Label23)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_4)
        Me.GroupBox3.Controls.Add(Label24)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_4)
        Me.GroupBox3.Controls.Add(Label21)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_3)
        Me.GroupBox3.Controls.Add(Label22)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_3)
        Me.GroupBox3.Controls.Add(Label19)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_2)
        Me.GroupBox3.Controls.Add(Label20)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_2)
        Me.GroupBox3.Controls.Add(Label17)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_1)
        Me.GroupBox3.Controls.Add(Label18)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_1)
        Me.GroupBox3.Controls.Add(Moon_TypeLabel)
        Me.GroupBox3.Controls.Add(Me.Moon_Type_0)
        Me.GroupBox3.Controls.Add(Moon_NbrLabel)
        Me.GroupBox3.Controls.Add(Me.Moon_Nbr_0)
        Me.GroupBox3.Location = New System.Drawing.Point(329, 31)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(588, 342)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Moons"
        '
        'Moon_Type_22
        '
        Me.Moon_Type_22.Location = New System.Drawing.Point(477, 287)
        Me.Moon_Type_22.Name = "Moon_Type_22"
        Me.Moon_Type_22.ReadOnly = True
        Me.Moon_Type_22.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_22.TabIndex = 91
        '
        'Moon_NamesBindingSource
        '
        Me.Moon_NamesBindingSource.DataMember = "Moon_Names"
        '
        'Moon_Nbr_22
        '
        Me.Moon_Nbr_22.Location = New System.Drawing.Point(363, 287)
        Me.Moon_Nbr_22.Name = "Moon_Nbr_22"
        Me.Moon_Nbr_22.ReadOnly = True
        Me.Moon_Nbr_22.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_22.TabIndex = 89
        '
        'Moon_Type_21
        '
        Me.Moon_Type_21.Location = New System.Drawing.Point(477, 261)
        Me.Moon_Type_21.Name = "Moon_Type_21"
        Me.Moon_Type_21.ReadOnly = True
        Me.Moon_Type_21.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_21.TabIndex = 87
        '
        'Moon_Nbr_21
        '
        Me.Moon_Nbr_21.Location = New System.Drawing.Point(363, 261)
        Me.Moon_Nbr_21.Name = "Moon_Nbr_21"
        Me.Moon_Nbr_21.ReadOnly = True
        Me.Moon_Nbr_21.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_21.TabIndex = 85
        '
        'Moon_Type_20
        '
        Me.Moon_Type_20.Location = New System.Drawing.Point(477, 235)
        Me.Moon_Type_20.Name = "Moon_Type_20"
        Me.Moon_Type_20.ReadOnly = True
        Me.Moon_Type_20.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_20.TabIndex = 83
        '
        'Moon_Nbr_20
        '
        Me.Moon_Nbr_20.Location = New System.Drawing.Point(363, 235)
        Me.Moon_Nbr_20.Name = "Moon_Nbr_20"
        Me.Moon_Nbr_20.ReadOnly = True
        Me.Moon_Nbr_20.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_20.TabIndex = 81
        '
        'Moon_Type_19
        '
        Me.Moon_Type_19.Location = New System.Drawing.Point(477, 209)
        Me.Moon_Type_19.Name = "Moon_Type_19"
        Me.Moon_Type_19.ReadOnly = True
        Me.Moon_Type_19.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_19.TabIndex = 79
        '
        'Moon_Nbr_19
        '
        Me.Moon_Nbr_19.Location = New System.Drawing.Point(363, 209)
        Me.Moon_Nbr_19.Name = "Moon_Nbr_19"
        Me.Moon_Nbr_19.ReadOnly = True
        Me.Moon_Nbr_19.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_19.TabIndex = 77
        '
        'Moon_Type_18
        '
        Me.Moon_Type_18.Location = New System.Drawing.Point(477, 181)
        Me.Moon_Type_18.Name = "Moon_Type_18"
        Me.Moon_Type_18.ReadOnly = True
        Me.Moon_Type_18.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_18.TabIndex = 75
        '
        'Moon_Nbr_18
        '
        Me.Moon_Nbr_18.Location = New System.Drawing.Point(363, 181)
        Me.Moon_Nbr_18.Name = "Moon_Nbr_18"
        Me.Moon_Nbr_18.ReadOnly = True
        Me.Moon_Nbr_18.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_18.TabIndex = 73
        '
        'Moon_Type_17
        '
        Me.Moon_Type_17.Location = New System.Drawing.Point(477, 153)
        Me.Moon_Type_17.Name = "Moon_Type_17"
        Me.Moon_Type_17.ReadOnly = True
        Me.Moon_Type_17.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_17.TabIndex = 71
        '
        'Moon_Nbr_17
        '
        Me.Moon_Nbr_17.Location = New System.Drawing.Point(363, 153)
        Me.Moon_Nbr_17.Name = "Moon_Nbr_17"
        Me.Moon_Nbr_17.ReadOnly = True
        Me.Moon_Nbr_17.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_17.TabIndex = 69
        '
        'Moon_Type_16
        '
        Me.Moon_Type_16.Location = New System.Drawing.Point(477, 125)
        Me.Moon_Type_16.Name = "Moon_Type_16"
        Me.Moon_Type_16.ReadOnly = True
        Me.Moon_Type_16.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_16.TabIndex = 67
        '
        'Moon_Nbr_16
        '
        Me.Moon_Nbr_16.Location = New System.Drawing.Point(363, 125)
        Me.Moon_Nbr_16.Name = "Moon_Nbr_16"
        Me.Moon_Nbr_16.ReadOnly = True
        Me.Moon_Nbr_16.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_16.TabIndex = 65
        '
        'Moon_Type_15
        '
        Me.Moon_Type_15.Location = New System.Drawing.Point(477, 97)
        Me.Moon_Type_15.Name = "Moon_Type_15"
        Me.Moon_Type_15.ReadOnly = True
        Me.Moon_Type_15.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_15.TabIndex = 63
        '
        'Moon_Nbr_15
        '
        Me.Moon_Nbr_15.Location = New System.Drawing.Point(363, 97)
        Me.Moon_Nbr_15.Name = "Moon_Nbr_15"
        Me.Moon_Nbr_15.ReadOnly = True
        Me.Moon_Nbr_15.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_15.TabIndex = 61
        '
        'Moon_Type_14
        '
        Me.Moon_Type_14.Location = New System.Drawing.Point(477, 71)
        Me.Moon_Type_14.Name = "Moon_Type_14"
        Me.Moon_Type_14.ReadOnly = True
        Me.Moon_Type_14.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_14.TabIndex = 59
        '
        'Moon_Nbr_14
        '
        Me.Moon_Nbr_14.Location = New System.Drawing.Point(363, 71)
        Me.Moon_Nbr_14.Name = "Moon_Nbr_14"
        Me.Moon_Nbr_14.ReadOnly = True
        Me.Moon_Nbr_14.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_14.TabIndex = 57
        '
        'Moon_Type_13
        '
        Me.Moon_Type_13.Location = New System.Drawing.Point(477, 45)
        Me.Moon_Type_13.Name = "Moon_Type_13"
        Me.Moon_Type_13.ReadOnly = True
        Me.Moon_Type_13.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_13.TabIndex = 55
        '
        'Moon_Nbr_13
        '
        Me.Moon_Nbr_13.Location = New System.Drawing.Point(363, 45)
        Me.Moon_Nbr_13.Name = "Moon_Nbr_13"
        Me.Moon_Nbr_13.ReadOnly = True
        Me.Moon_Nbr_13.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_13.TabIndex = 53
        '
        'Moon_Type_12
        '
        Me.Moon_Type_12.Location = New System.Drawing.Point(477, 19)
        Me.Moon_Type_12.Name = "Moon_Type_12"
        Me.Moon_Type_12.ReadOnly = True
        Me.Moon_Type_12.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_12.TabIndex = 51
        '
        'Moon_Nbr_12
        '
        Me.Moon_Nbr_12.Location = New System.Drawing.Point(363, 19)
        Me.Moon_Nbr_12.Name = "Moon_Nbr_12"
        Me.Moon_Nbr_12.ReadOnly = True
        Me.Moon_Nbr_12.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_12.TabIndex = 49
        '
        'Moon_Type_11
        '
        Me.Moon_Type_11.Location = New System.Drawing.Point(186, 313)
        Me.Moon_Type_11.Name = "Moon_Type_11"
        Me.Moon_Type_11.ReadOnly = True
        Me.Moon_Type_11.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_11.TabIndex = 47
        '
        'Moon_Nbr_11
        '
        Me.Moon_Nbr_11.Location = New System.Drawing.Point(72, 313)
        Me.Moon_Nbr_11.Name = "Moon_Nbr_11"
        Me.Moon_Nbr_11.ReadOnly = True
        Me.Moon_Nbr_11.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_11.TabIndex = 45
        '
        'Moon_Type_10
        '
        Me.Moon_Type_10.Location = New System.Drawing.Point(186, 287)
        Me.Moon_Type_10.Name = "Moon_Type_10"
        Me.Moon_Type_10.ReadOnly = True
        Me.Moon_Type_10.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_10.TabIndex = 43
        '
        'Moon_Nbr_10
        '
        Me.Moon_Nbr_10.Location = New System.Drawing.Point(72, 287)
        Me.Moon_Nbr_10.Name = "Moon_Nbr_10"
        Me.Moon_Nbr_10.ReadOnly = True
        Me.Moon_Nbr_10.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_10.TabIndex = 41
        '
        'Moon_Type_9
        '
        Me.Moon_Type_9.Location = New System.Drawing.Point(186, 261)
        Me.Moon_Type_9.Name = "Moon_Type_9"
        Me.Moon_Type_9.ReadOnly = True
        Me.Moon_Type_9.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_9.TabIndex = 39
        '
        'Moon_Nbr_9
        '
        Me.Moon_Nbr_9.Location = New System.Drawing.Point(72, 261)
        Me.Moon_Nbr_9.Name = "Moon_Nbr_9"
        Me.Moon_Nbr_9.ReadOnly = True
        Me.Moon_Nbr_9.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_9.TabIndex = 37
        '
        'Moon_Type_8
        '
        Me.Moon_Type_8.Location = New System.Drawing.Point(186, 235)
        Me.Moon_Type_8.Name = "Moon_Type_8"
        Me.Moon_Type_8.ReadOnly = True
        Me.Moon_Type_8.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_8.TabIndex = 35
        '
        'Moon_Nbr_8
        '
        Me.Moon_Nbr_8.Location = New System.Drawing.Point(72, 235)
        Me.Moon_Nbr_8.Name = "Moon_Nbr_8"
        Me.Moon_Nbr_8.ReadOnly = True
        Me.Moon_Nbr_8.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_8.TabIndex = 33
        '
        'Moon_Type_7
        '
        Me.Moon_Type_7.Location = New System.Drawing.Point(186, 209)
        Me.Moon_Type_7.Name = "Moon_Type_7"
        Me.Moon_Type_7.ReadOnly = True
        Me.Moon_Type_7.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_7.TabIndex = 31
        '
        'Moon_Nbr_7
        '
        Me.Moon_Nbr_7.Location = New System.Drawing.Point(72, 209)
        Me.Moon_Nbr_7.Name = "Moon_Nbr_7"
        Me.Moon_Nbr_7.ReadOnly = True
        Me.Moon_Nbr_7.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_7.TabIndex = 29
        '
        'Moon_Type_6
        '
        Me.Moon_Type_6.Location = New System.Drawing.Point(186, 181)
        Me.Moon_Type_6.Name = "Moon_Type_6"
        Me.Moon_Type_6.ReadOnly = True
        Me.Moon_Type_6.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_6.TabIndex = 27
        '
        'Moon_Nbr_6
        '
        Me.Moon_Nbr_6.Location = New System.Drawing.Point(72, 181)
        Me.Moon_Nbr_6.Name = "Moon_Nbr_6"
        Me.Moon_Nbr_6.ReadOnly = True
        Me.Moon_Nbr_6.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_6.TabIndex = 25
        '
        'Moon_Type_5
        '
        Me.Moon_Type_5.Location = New System.Drawing.Point(186, 153)
        Me.Moon_Type_5.Name = "Moon_Type_5"
        Me.Moon_Type_5.ReadOnly = True
        Me.Moon_Type_5.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_5.TabIndex = 23
        '
        'Moon_Nbr_5
        '
        Me.Moon_Nbr_5.Location = New System.Drawing.Point(72, 153)
        Me.Moon_Nbr_5.Name = "Moon_Nbr_5"
        Me.Moon_Nbr_5.ReadOnly = True
        Me.Moon_Nbr_5.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_5.TabIndex = 21
        '
        'Moon_Type_4
        '
        Me.Moon_Type_4.Location = New System.Drawing.Point(186, 125)
        Me.Moon_Type_4.Name = "Moon_Type_4"
        Me.Moon_Type_4.ReadOnly = True
        Me.Moon_Type_4.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_4.TabIndex = 19
        '
        'Moon_Nbr_4
        '
        Me.Moon_Nbr_4.Location = New System.Drawing.Point(72, 125)
        Me.Moon_Nbr_4.Name = "Moon_Nbr_4"
        Me.Moon_Nbr_4.ReadOnly = True
        Me.Moon_Nbr_4.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_4.TabIndex = 17
        '
        'Moon_Type_3
        '
        Me.Moon_Type_3.Location = New System.Drawing.Point(186, 97)
        Me.Moon_Type_3.Name = "Moon_Type_3"
        Me.Moon_Type_3.ReadOnly = True
        Me.Moon_Type_3.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_3.TabIndex = 15
        '
        'Moon_Nbr_3
        '
        Me.Moon_Nbr_3.Location = New System.Drawing.Point(72, 97)
        Me.Moon_Nbr_3.Name = "Moon_Nbr_3"
        Me.Moon_Nbr_3.ReadOnly = True
        Me.Moon_Nbr_3.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_3.TabIndex = 13
        '
        'Moon_Type_2
        '
        Me.Moon_Type_2.Location = New System.Drawing.Point(186, 71)
        Me.Moon_Type_2.Name = "Moon_Type_2"
        Me.Moon_Type_2.ReadOnly = True
        Me.Moon_Type_2.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_2.TabIndex = 11
        '
        'Moon_Nbr_2
        '
        Me.Moon_Nbr_2.Location = New System.Drawing.Point(72, 71)
        Me.Moon_Nbr_2.Name = "Moon_Nbr_2"
        Me.Moon_Nbr_2.ReadOnly = True
        Me.Moon_Nbr_2.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_2.TabIndex = 9
        '
        'Moon_Type_1
        '
        Me.Moon_Type_1.Location = New System.Drawing.Point(186, 45)
        Me.Moon_Type_1.Name = "Moon_Type_1"
        Me.Moon_Type_1.ReadOnly = True
        Me.Moon_Type_1.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_1.TabIndex = 7
        '
        'Moon_Nbr_1
        '
        Me.Moon_Nbr_1.Location = New System.Drawing.Point(72, 45)
        Me.Moon_Nbr_1.Name = "Moon_Nbr_1"
        Me.Moon_Nbr_1.ReadOnly = True
        Me.Moon_Nbr_1.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_1.TabIndex = 5
        '
        'Moon_Type_0
        '
        Me.Moon_Type_0.Location = New System.Drawing.Point(186, 19)
        Me.Moon_Type_0.Name = "Moon_Type_0"
        Me.Moon_Type_0.ReadOnly = True
        Me.Moon_Type_0.Size = New System.Drawing.Size(100, 20)
        Me.Moon_Type_0.TabIndex = 3
        '
        'Moon_Nbr_0
        '
        Me.Moon_Nbr_0.Location = New System.Drawing.Point(72, 19)
        Me.Moon_Nbr_0.Name = "Moon_Nbr_0"
        Me.Moon_Nbr_0.ReadOnly = True
        Me.Moon_Nbr_0.Size = New System.Drawing.Size(35, 20)
        Me.Moon_Nbr_0.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Label15)
        Me.GroupBox2.Controls.Add(Me.Planet_Type_8)
        Me.GroupBox2.Controls.Add(Label16)
        Me.GroupBox2.Controls.Add(Me.Planet_Nbr_8)
        Me.GroupBox2.Controls.Add(Label13)
        Me.GroupBox2.Controls.Add(Me.Planet_Type_7)
        Me.GroupBox2.Controls.Add(Label14)
        Me.GroupBox2.Controls.Add(Me.Planet_Nbr_7)
        Me.GroupBox2.Controls.Add(Label11)
        Me.GroupBox2.Controls.Add(Me.Planet_Type_6)
        Me.GroupBox2.Controls.Add(Label12)
        Me.GroupBox2.Controls.Add(Me.Planet_Nbr_6)
        Me.GroupBox2.Controls.Add(Label9)
        Me.GroupBox2.Controls.Add(Me.Planet_Type_5)
        Me.GroupBox2.Controls.Add(Label10)
        Me.GroupBox2.Controls.Add(Me.Planet_Nbr_5)
        Me.GroupBox2.Controls.Add(Label7)
        Me.GroupBox2.Controls.Add(Me.Planet_Type_4)
        Me.GroupBox2.Controls.Add(Label8)
        Me.GroupBox2.Controls.Add(Me.Planet_Nbr_4)
        Me.GroupBox2.Controls.Add(Label5)
        Me.GroupBox2.Controls.Add(Me.Planet_Type_3)
        Me.GroupBox2.Controls.Add(Label6)
        Me.GroupBox2.Controls.Add(Me.Planet_Nbr_3)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Me.Planet_Type_2)
        Me.GroupBox2.Controls.Add(Label4)
        Me.GroupBox2.Controls.Add(Me.Planet_Nbr_2)
        Me.GroupBox2.Controls.Add(Label1)
        Me.GroupBox2.Controls.Add(Me.Planet_Type_1)
        Me.GroupBox2.Controls.Add(Label2)
        Me.GroupBox2.Controls.Add(Me.Planet_Nbr_1)
        Me.GroupBox2.Controls.Add(Planet_TypeLabel)
        Me.GroupBox2.Controls.Add(Me.Planet_Type_0)
        Me.GroupBox2.Controls.Add(Planet_NbrLabel)
        Me.GroupBox2.Controls.Add(Me.Planet_Nbr_0)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 31)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(313, 266)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Planets"
        '
        'Planet_Type_8
        '
        Me.Planet_Type_8.Location = New System.Drawing.Point(197, 235)
        Me.Planet_Type_8.Name = "Planet_Type_8"
        Me.Planet_Type_8.ReadOnly = True
        Me.Planet_Type_8.Size = New System.Drawing.Size(100, 20)
        Me.Planet_Type_8.TabIndex = 39
        '
        'Planet_Nbr_8
        '
        Me.Planet_Nbr_8.Location = New System.Drawing.Point(74, 235)
        Me.Planet_Nbr_8.Name = "Planet_Nbr_8"
        Me.Planet_Nbr_8.ReadOnly = True
        Me.Planet_Nbr_8.Size = New System.Drawing.Size(35, 20)
        Me.Planet_Nbr_8.TabIndex = 37
        '
        'Planet_Type_7
        '
        Me.Planet_Type_7.Location = New System.Drawing.Point(197, 209)
        Me.Planet_Type_7.Name = "Planet_Type_7"
        Me.Planet_Type_7.ReadOnly = True
        Me.Planet_Type_7.Size = New System.Drawing.Size(100, 20)
        Me.Planet_Type_7.TabIndex = 35
        '
        'Planet_Nbr_7
        '
        Me.Planet_Nbr_7.Location = New System.Drawing.Point(74, 209)
        Me.Planet_Nbr_7.Name = "Planet_Nbr_7"
        Me.Planet_Nbr_7.ReadOnly = True
        Me.Planet_Nbr_7.Size = New System.Drawing.Size(35, 20)
        Me.Planet_Nbr_7.TabIndex = 33
        '
        'Planet_Type_6
        '
        Me.Planet_Type_6.Location = New System.Drawing.Point(197, 181)
        Me.Planet_Type_6.Name = "Planet_Type_6"
        Me.Planet_Type_6.ReadOnly = True
        Me.Planet_Type_6.Size = New System.Drawing.Size(100, 20)
        Me.Planet_Type_6.TabIndex = 31
        '
        'Planet_Nbr_6
        '
        Me.Planet_Nbr_6.Location = New System.Drawing.Point(74, 181)
        Me.Planet_Nbr_6.Name = "Planet_Nbr_6"
        Me.Planet_Nbr_6.ReadOnly = True
        Me.Planet_Nbr_6.Size = New System.Drawing.Size(35, 20)
        Me.Planet_Nbr_6.TabIndex = 29
        '
        'Planet_Type_5
        '
        Me.Planet_Type_5.Location = New System.Drawing.Point(197, 153)
        Me.Planet_Type_5.Name = "Planet_Type_5"
        Me.Planet_Type_5.ReadOnly = True
        Me.Planet_Type_5.Size = New System.Drawing.Size(100, 20)
        Me.Planet_Type_5.TabIndex = 27
        '
        'Planet_Nbr_5
        '
        Me.Planet_Nbr_5.Location = New System.Drawing.Point(74, 153)
        Me.Planet_Nbr_5.Name = "Planet_Nbr_5"
        Me.Planet_Nbr_5.ReadOnly = True
        Me.Planet_Nbr_5.Size = New System.Drawing.Size(35, 20)
        Me.Planet_Nbr_5.TabIndex = 25
        '
        'Planet_Type_4
        '
        Me.Planet_Type_4.Location = New System.Drawing.Point(197, 125)
        Me.Planet_Type_4.Name = "Planet_Type_4"
        Me.Planet_Type_4.ReadOnly = True
        Me.Planet_Type_4.Size = New System.Drawing.Size(100, 20)
        Me.Planet_Type_4.TabIndex = 23
        '
        'Planet_Nbr_4
        '
        Me.Planet_Nbr_4.Location = New System.Drawing.Point(74, 125)
        Me.Planet_Nbr_4.Name = "Planet_Nbr_4"
        Me.Planet_Nbr_4.ReadOnly = True
        Me.Planet_Nbr_4.Size = New System.Drawing.Size(35, 20)
        Me.Planet_Nbr_4.TabIndex = 21
        '
        'Planet_Type_3
        '
        Me.Planet_Type_3.Location = New System.Drawing.Point(197, 97)
        Me.Planet_Type_3.Name = "Planet_Type_3"
        Me.Planet_Type_3.ReadOnly = True
        Me.Planet_Type_3.Size = New System.Drawing.Size(100, 20)
        Me.Planet_Type_3.TabIndex = 19
        '
        'Planet_Nbr_3
        '
        Me.Planet_Nbr_3.Location = New System.Drawing.Point(74, 97)
        Me.Planet_Nbr_3.Name = "Planet_Nbr_3"
        Me.Planet_Nbr_3.ReadOnly = True
        Me.Planet_Nbr_3.Size = New System.Drawing.Size(35, 20)
        Me.Planet_Nbr_3.TabIndex = 17
        '
        'Planet_Type_2
        '
        Me.Planet_Type_2.Location = New System.Drawing.Point(197, 71)
        Me.Planet_Type_2.Name = "Planet_Type_2"
        Me.Planet_Type_2.ReadOnly = True
        Me.Planet_Type_2.Size = New System.Drawing.Size(100, 20)
        Me.Planet_Type_2.TabIndex = 15
        '
        'Planet_Nbr_2
        '
        Me.Planet_Nbr_2.Location = New System.Drawing.Point(74, 71)
        Me.Planet_Nbr_2.Name = "Planet_Nbr_2"
        Me.Planet_Nbr_2.ReadOnly = True
        Me.Planet_Nbr_2.Size = New System.Drawing.Size(35, 20)
        Me.Planet_Nbr_2.TabIndex = 13
        '
        'Planet_Type_1
        '
        Me.Planet_Type_1.Location = New System.Drawing.Point(197, 45)
        Me.Planet_Type_1.Name = "Planet_Type_1"
        Me.Planet_Type_1.ReadOnly = True
        Me.Planet_Type_1.Size = New System.Drawing.Size(100, 20)
        Me.Planet_Type_1.TabIndex = 11
        '
        'Planet_Nbr_1
        '
        Me.Planet_Nbr_1.Location = New System.Drawing.Point(74, 45)
        Me.Planet_Nbr_1.Name = "Planet_Nbr_1"
        Me.Planet_Nbr_1.ReadOnly = True
        Me.Planet_Nbr_1.Size = New System.Drawing.Size(35, 20)
        Me.Planet_Nbr_1.TabIndex = 9
        '
        'Planet_Type_0
        '
        Me.Planet_Type_0.Location = New System.Drawing.Point(197, 19)
        Me.Planet_Type_0.Name = "Planet_Type_0"
        Me.Planet_Type_0.ReadOnly = True
        Me.Planet_Type_0.Size = New System.Drawing.Size(100, 20)
        Me.Planet_Type_0.TabIndex = 7
        '
        'Planet_Nbr_0
        '
        Me.Planet_Nbr_0.Location = New System.Drawing.Point(74, 19)
        Me.Planet_Nbr_0.Name = "Planet_Nbr_0"
        Me.Planet_Nbr_0.ReadOnly = True
        Me.Planet_Nbr_0.Size = New System.Drawing.Size(35, 20)
        Me.Planet_Nbr_0.TabIndex = 5
        '
        'DataBasePath
        '
        Me.DataBasePath.Location = New System.Drawing.Point(12, 12)
        Me.DataBasePath.Name = "DataBasePath"
        Me.DataBasePath.Size = New System.Drawing.Size(373, 20)
        Me.DataBasePath.TabIndex = 0
        '
        'Open
        '
        Me.Open.Location = New System.Drawing.Point(391, 9)
        Me.Open.Name = "Open"
        Me.Open.Size = New System.Drawing.Size(75, 23)
        Me.Open.TabIndex = 1
        Me.Open.Text = "Open"
        Me.Open.UseVisualStyleBackColor = True
        '
        'PlanetRadio
        '
        Me.PlanetRadio.AutoSize = True
        Me.PlanetRadio.Checked = True
        Me.PlanetRadio.Location = New System.Drawing.Point(21, 22)
        Me.PlanetRadio.Name = "PlanetRadio"
        Me.PlanetRadio.Size = New System.Drawing.Size(60, 17)
        Me.PlanetRadio.TabIndex = 0
        Me.PlanetRadio.TabStop = True
        Me.PlanetRadio.Text = "Planets"
        Me.PlanetRadio.UseVisualStyleBackColor = True
        '
        'MoonRadio
        '
        Me.MoonRadio.AutoSize = True
        Me.MoonRadio.Location = New System.Drawing.Point(120, 22)
        Me.MoonRadio.Name = "MoonRadio"
        Me.MoonRadio.Size = New System.Drawing.Size(57, 17)
        Me.MoonRadio.TabIndex = 1
        Me.MoonRadio.Text = "Moons"
        Me.MoonRadio.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.MoonRadio)
        Me.GroupBox4.Controls.Add(Me.PlanetRadio)
        Me.GroupBox4.Location = New System.Drawing.Point(416, 444)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(201, 66)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Object Selection"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 42)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(193, 13)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "Select the object you want to work with"
        '
        'Nbr_In
        '
        Me.Nbr_In.Location = New System.Drawing.Point(120, 52)
        Me.Nbr_In.Name = "Nbr_In"
        Me.Nbr_In.Size = New System.Drawing.Size(35, 20)
        Me.Nbr_In.TabIndex = 2
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(88, 55)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(30, 13)
        Me.Label63.TabIndex = 11
        Me.Label63.Text = "Nbr: "
        '
        'Type_In
        '
        Me.Type_In.Location = New System.Drawing.Point(209, 52)
        Me.Type_In.Name = "Type_In"
        Me.Type_In.Size = New System.Drawing.Size(100, 20)
        Me.Type_In.TabIndex = 3
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(170, 55)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(37, 13)
        Me.Label64.TabIndex = 13
        Me.Label64.Text = "Type: "
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CancelBtn)
        Me.GroupBox5.Controls.Add(Me.Label69)
        Me.GroupBox5.Controls.Add(Me.SaveButn)
        Me.GroupBox5.Controls.Add(Me.Label68)
        Me.GroupBox5.Controls.Add(Me.FindTButn)
        Me.GroupBox5.Controls.Add(Me.Label67)
        Me.GroupBox5.Controls.Add(Me.FindNButn)
        Me.GroupBox5.Controls.Add(Me.Label66)
        Me.GroupBox5.Controls.Add(Me.Label65)
        Me.GroupBox5.Controls.Add(Me.NextButn)
        Me.GroupBox5.Controls.Add(Me.PrevButn)
        Me.GroupBox5.Controls.Add(Me.AddRec)
        Me.GroupBox5.Controls.Add(Me.Label64)
        Me.GroupBox5.Controls.Add(Me.ModRec)
        Me.GroupBox5.Controls.Add(Me.Type_In)
        Me.GroupBox5.Controls.Add(Me.Label63)
        Me.GroupBox5.Controls.Add(Me.Nbr_In)
        Me.GroupBox5.Location = New System.Drawing.Point(623, 444)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(324, 124)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Operation"
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(198, 19)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 9
        Me.CancelBtn.Text = "Cancel"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(148, 109)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(32, 13)
        Me.Label69.TabIndex = 23
        Me.Label69.Text = "Save"
        '
        'SaveButn
        '
        Me.SaveButn.Location = New System.Drawing.Point(153, 81)
        Me.SaveButn.Name = "SaveButn"
        Me.SaveButn.Size = New System.Drawing.Size(25, 25)
        Me.SaveButn.TabIndex = 6
        Me.SaveButn.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(195, 109)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(54, 13)
        Me.Label68.TabIndex = 21
        Me.Label68.Text = "Find Type"
        '
        'FindTButn
        '
        Me.FindTButn.Location = New System.Drawing.Point(209, 81)
        Me.FindTButn.Name = "FindTButn"
        Me.FindTButn.Size = New System.Drawing.Size(25, 25)
        Me.FindTButn.TabIndex = 5
        Me.FindTButn.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(82, 109)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(47, 13)
        Me.Label67.TabIndex = 19
        Me.Label67.Text = "Find Nbr"
        '
        'FindNButn
        '
        Me.FindNButn.Location = New System.Drawing.Point(93, 81)
        Me.FindNButn.Name = "FindNButn"
        Me.FindNButn.Size = New System.Drawing.Size(25, 25)
        Me.FindNButn.TabIndex = 4
        Me.FindNButn.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(268, 109)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(29, 13)
        Me.Label66.TabIndex = 17
        Me.Label66.Text = "Next"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(20, 109)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(48, 13)
        Me.Label65.TabIndex = 16
        Me.Label65.Text = "Previous"
        '
        'NextButn
        '
        Me.NextButn.Location = New System.Drawing.Point(271, 81)
        Me.NextButn.Name = "NextButn"
        Me.NextButn.Size = New System.Drawing.Size(25, 25)
        Me.NextButn.TabIndex = 8
        Me.NextButn.UseVisualStyleBackColor = True
        '
        'PrevButn
        '
        Me.PrevButn.Location = New System.Drawing.Point(32, 81)
        Me.PrevButn.Name = "PrevButn"
        Me.PrevButn.Size = New System.Drawing.Size(25, 25)
        Me.PrevButn.TabIndex = 7
        Me.PrevButn.UseVisualStyleBackColor = True
        '
        'AddRec
        '
        Me.AddRec.Location = New System.Drawing.Point(6, 48)
        Me.AddRec.Name = "AddRec"
        Me.AddRec.Size = New System.Drawing.Size(75, 23)
        Me.AddRec.TabIndex = 1
        Me.AddRec.Text = "Add"
        Me.AddRec.UseVisualStyleBackColor = True
        '
        'ModRec
        '
        Me.ModRec.Location = New System.Drawing.Point(6, 19)
        Me.ModRec.Name = "ModRec"
        Me.ModRec.Size = New System.Drawing.Size(75, 23)
        Me.ModRec.TabIndex = 0
        Me.ModRec.Text = "Modify"
        Me.ModRec.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.SelectPath)
        Me.GroupBox6.Controls.Add(Me.RootPathText)
        Me.GroupBox6.Location = New System.Drawing.Point(17, 435)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(382, 80)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Root Path"
        '
        'SelectPath
        '
        Me.SelectPath.Location = New System.Drawing.Point(99, 43)
        Me.SelectPath.Name = "SelectPath"
        Me.SelectPath.Size = New System.Drawing.Size(154, 23)
        Me.SelectPath.TabIndex = 1
        Me.SelectPath.Text = "Select Root path for Orbiter"
        Me.SelectPath.UseVisualStyleBackColor = True
        '
        'RootPathText
        '
        Me.RootPathText.Location = New System.Drawing.Point(34, 19)
        Me.RootPathText.Name = "RootPathText"
        Me.RootPathText.Size = New System.Drawing.Size(308, 20)
        Me.RootPathText.TabIndex = 0
        '
        'SystemTextures
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 582)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Open)
        Me.Controls.Add(Me.DataBasePath)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "SystemTextures"
        Me.Text = "System Textures"
        CType(Me.Planet_NamesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Moon_NamesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Planet_NamesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Planet_Type_8 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Nbr_8 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Type_7 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Nbr_7 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Type_6 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Nbr_6 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Type_5 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Nbr_5 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Type_4 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Nbr_4 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Type_3 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Nbr_3 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Type_2 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Nbr_2 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Type_1 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Nbr_1 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Type_0 As System.Windows.Forms.TextBox
    Friend WithEvents Planet_Nbr_0 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Moon_NamesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Moon_Type_0 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_0 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_22 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_22 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_21 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_21 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_20 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_20 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_19 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_19 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_18 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_18 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_17 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_17 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_16 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_16 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_15 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_15 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_14 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_14 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_13 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_13 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_12 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_12 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_11 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_11 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_10 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_10 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_9 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_9 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_8 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_8 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_7 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_7 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_6 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_6 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_5 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_5 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_4 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_4 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_3 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_3 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_2 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_2 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Type_1 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_Nbr_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents DataBasePath As System.Windows.Forms.TextBox
    Friend WithEvents Open As System.Windows.Forms.Button
    Friend WithEvents PlanetRadio As System.Windows.Forms.RadioButton
    Friend WithEvents MoonRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Nbr_In As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Type_In As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents SaveButn As System.Windows.Forms.Button
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents FindTButn As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents FindNButn As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents NextButn As System.Windows.Forms.Button
    Friend WithEvents PrevButn As System.Windows.Forms.Button
    Friend WithEvents AddRec As System.Windows.Forms.Button
    Friend WithEvents ModRec As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents SelectPath As System.Windows.Forms.Button
    Friend WithEvents RootPathText As System.Windows.Forms.TextBox
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
End Class
