<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer1sec As System.Windows.Forms.Timer
    Friend WithEvents GroupBox_Controls As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Sens As System.Windows.Forms.Label
    Friend WithEvents txt_TubeSens As MyTextBox
    Friend WithEvents Label_FirSeconds As System.Windows.Forms.Label
    Friend WithEvents GroupBox_InOutSlots As System.Windows.Forms.GroupBox
    Friend WithEvents txt_SlotOut As MyTextBox
    Friend WithEvents Label_SlotOutput As System.Windows.Forms.Label
    Friend WithEvents txt_SlotIn As MyTextBox
    Friend WithEvents Label_SlotInput As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_RadiationValues As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_uSH As System.Windows.Forms.Label
    Friend WithEvents Label_uSh As System.Windows.Forms.Label
    Friend WithEvents lbl_CPM As System.Windows.Forms.Label
    Friend WithEvents Label_CPM As System.Windows.Forms.Label
    Friend WithEvents lbl_CPS As System.Windows.Forms.Label
    Friend WithEvents Label_CPS As System.Windows.Forms.Label
    Friend WithEvents pbox_ScrollingScope As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox_RadiationPlot As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_uRH As System.Windows.Forms.Label
    Friend WithEvents Label_uRh As System.Windows.Forms.Label
    Friend WithEvents txt_ScrollSpeed As MyTextBox
    Friend WithEvents Label_ScrollSpeed As System.Windows.Forms.Label
    Friend WithEvents GroupBox_SensorProps As System.Windows.Forms.GroupBox
    Friend WithEvents txt_TubeBkg As MyTextBox
    Friend WithEvents Label_Background As System.Windows.Forms.Label
    Friend WithEvents lbl_Counts As System.Windows.Forms.Label
    Friend WithEvents Label_TotalCounts As System.Windows.Forms.Label
    Friend WithEvents Label_TotalSeconds As System.Windows.Forms.Label
    Friend WithEvents Timer100ms As System.Windows.Forms.Timer
    Friend WithEvents GroupBox_Counts As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Precision As System.Windows.Forms.Label
    Friend WithEvents lbl_Precision As System.Windows.Forms.Label
    Friend WithEvents txt_FirSeconds As MyTextBox
    Friend WithEvents GroupBox_Sounds As System.Windows.Forms.GroupBox
    Friend WithEvents txt_TubeDeadTime As MyTextBox
    Friend WithEvents Label_DeadTime As System.Windows.Forms.Label
    Friend WithEvents txt_ClickFrequency As MyTextBox
    Friend WithEvents Label_ClickFrequency As System.Windows.Forms.Label
    Friend WithEvents txt_ClickVolume As MyTextBox
    Friend WithEvents Label_ClickVolume As System.Windows.Forms.Label
    Friend WithEvents txt_AlarmLevel As MyTextBox
    Friend WithEvents Label_AlarmLevel As System.Windows.Forms.Label
    Friend WithEvents txt_AlarmFrequency As MyTextBox
    Friend WithEvents Label_AlarmFrequency As System.Windows.Forms.Label
    Friend WithEvents txt_AlarmVolume As MyTextBox
    Friend WithEvents Label_AlarmVolume As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Menu_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip

#Region " Windows Form Designer generated code "
    Friend WithEvents btn_LogChangeNames As MyButton
    Friend WithEvents btn_SendLogFileToFtp As MyButton
    Friend WithEvents Label_ImageFormat As System.Windows.Forms.Label
    Friend WithEvents cmb_LogImageType As MyComboBox
    Friend WithEvents Label_TimeRight As System.Windows.Forms.Label
    Friend WithEvents Menu_File_SaveImage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton_SaveImage As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label_SensorType As System.Windows.Forms.Label
    Friend WithEvents cmb_SensorType As MyComboBox
    Friend WithEvents chk_ExportWithHeader As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_FieldSeparator As System.Windows.Forms.Label
    Friend WithEvents txt_FieldSeparator As MyTextBox
    Friend WithEvents lbl_DecimalSeparator As System.Windows.Forms.Label
    Friend WithEvents txt_DecimalSeparator As MyTextBox
    Friend WithEvents ToolStripButton_Run As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_File_LoadConfiguration As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_SaveConfigurationAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_ShowCandlesticks As MyButton
    Friend WithEvents Label_ShowCandlesticks As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_Help_OpenProgramFolder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_ClinicalEffects As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_GeigerTubes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_GeigerTubesCase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_LND7312_Case As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_SendDataToHttp As MyButton
    Friend WithEvents Menu_Language_Japanese As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Tools_CpmTable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmb_MeasureUnit As MyComboBox
    Friend WithEvents btn_LogFormatCPH As MyButton
    Friend WithEvents btn_GraphAreaOnly As MyButton
    Friend WithEvents btn_OutputLinear As MyButton
    Friend WithEvents txt_UserText As System.Windows.Forms.TextBox
    Friend WithEvents LabelWait As System.Windows.Forms.Label
    Friend WithEvents Label_RadiationPlotTitle As System.Windows.Forms.Label
    Friend WithEvents Label_TimeLeft As System.Windows.Forms.Label
    Friend WithEvents GroupBox_ScaleUnits As System.Windows.Forms.GroupBox
    Friend WithEvents Label_SelectedUnit As System.Windows.Forms.Label
    Friend WithEvents Menu_Language_Chinese As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language_Portoguese As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabel1 As System.Windows.Forms.ToolStripStatusLabel

    Private Sub InitializeComponent()
        Timer1sec = New Timer With {.Interval = 1000}
        Timer100ms = New Timer With {.Interval = 100}
        ToolStripSeparator1 = New ToolStripSeparator
        ToolStripSeparator2 = New ToolStripSeparator
        ToolStripSeparator3 = New ToolStripSeparator
        ToolStripSeparator4 = New ToolStripSeparator
        ToolStripSeparator5 = New ToolStripSeparator
        ToolStripSeparator6 = New ToolStripSeparator
        ToolStripSeparator7 = New ToolStripSeparator
        ToolStripSeparator8 = New ToolStripSeparator
        Menu_File_LoadConfiguration = New ToolStripMenuItem("Load configuration")
        Menu_File_SaveConfigurationAs = New ToolStripMenuItem("Save configuration as")
        Menu_File_SaveImage = New ToolStripMenuItem("Save image")
        Menu_File_SavePlotImage = New ToolStripMenuItem("Save plot image")
        Menu_File_Exit = New ToolStripMenuItem("Exit")
        Menu_File = New ToolStripMenuItem("File", Nothing, Menu_File_LoadConfiguration, Menu_File_SaveConfigurationAs, ToolStripSeparator1, Menu_File_SaveImage, Menu_File_SavePlotImage, ToolStripSeparator2, Menu_File_Exit)
        Menu_Defaults_Sensor_LND7312 = New ToolStripMenuItem("LND 7312")
        Menu_Defaults_Sensor_LND712 = New ToolStripMenuItem("LND 712")
        Menu_Defaults_Sensor_SBM20 = New ToolStripMenuItem("SBM-20")
        Menu_Defaults_Sensor_2xSBM20 = New ToolStripMenuItem("2 x SBM-20")
        Menu_Defaults_Sensor_STS5 = New ToolStripMenuItem("STS-5")
        Menu_Defaults_Sensor_SI29BG = New ToolStripMenuItem("SI-29BG")
        Menu_Defaults_Sensor_2xBPW34 = New ToolStripMenuItem("2 x BPW34")
        Menu_Defaults_Sensor_1xBPW34 = New ToolStripMenuItem("1 x BPW34")
        Menu_SensorType = New ToolStripMenuItem("Sensor type", Nothing, Menu_Defaults_Sensor_LND7312, Menu_Defaults_Sensor_LND712, Menu_Defaults_Sensor_SBM20, Menu_Defaults_Sensor_2xSBM20, Menu_Defaults_Sensor_STS5, Menu_Defaults_Sensor_SI29BG, ToolStripSeparator3, Menu_Defaults_Sensor_2xBPW34, Menu_Defaults_Sensor_1xBPW34)
        Menu_Tools_SoundDefaults = New ToolStripMenuItem("Sound defaults")
        Menu_Tools_AllParamsDefaults = New ToolStripMenuItem("All parameters defaults")
        Menu_Tools_AllSensorDefaults = New ToolStripMenuItem("All sensor defaults")
        Menu_Tools_RadiationEnergy = New ToolStripMenuItem("Radiation energy")
        Menu_Tools_CpmTable = New ToolStripMenuItem("CPM table")
        Menu_Tools_ShowAnalogGauge = New ToolStripMenuItem("Show analog gauge")
        Menu_Tools = New ToolStripMenuItem("Tools", Nothing, Menu_Tools_SoundDefaults, Menu_Tools_AllParamsDefaults, Menu_Tools_AllSensorDefaults, Menu_SensorType, ToolStripSeparator4, Menu_Tools_RadiationEnergy, Menu_Tools_CpmTable, ToolStripSeparator5, Menu_Tools_ShowAnalogGauge)
        Menu_Language_English = New ToolStripMenuItem("English")
        Menu_Language_Italian = New ToolStripMenuItem("Italian")
        Menu_Language_Francais = New ToolStripMenuItem("French")
        Menu_Language_Espanol = New ToolStripMenuItem("Spanish")
        Menu_Language_Deutsch = New ToolStripMenuItem("German")
        Menu_Language_Portoguese = New ToolStripMenuItem("Portuguese")
        Menu_Language_Japanese = New ToolStripMenuItem("Japanese")
        Menu_Language_Chinese = New ToolStripMenuItem("Chinese")
        Menu_Language = New ToolStripMenuItem("Language", Nothing, Menu_Language_English, Menu_Language_Italian, Menu_Language_Francais, Menu_Language_Espanol, Menu_Language_Deutsch, Menu_Language_Portoguese, Menu_Language_Japanese, Menu_Language_Chinese)
        Menu_Help_ProgramHelp = New ToolStripMenuItem("Program help")
        Menu_Help_Procedures = New ToolStripMenuItem("Procedures")
        Menu_Help_OpenProgramFolder = New ToolStripMenuItem("Open program folder")
        Menu_Help_RadiationScales = New ToolStripMenuItem("Radiation scales")
        Menu_Help_AmbientalRadiation = New ToolStripMenuItem("Ambient radiation")
        Menu_Help_RadioactiveSamples = New ToolStripMenuItem("Radioactive samples")
        Menu_Help_Isotopes = New ToolStripMenuItem("Isotopes")
        Menu_Help_ClinicalEffects = New ToolStripMenuItem("Clinical effects")
        Menu_Help_GeigerTubes = New ToolStripMenuItem("Geiger tubes")
        Menu_Help_GeigerTubesCase = New ToolStripMenuItem("Geiger tubes case")
        Menu_Help_LND7312_Case = New ToolStripMenuItem("LND 7312 case")
        Menu_Help = New ToolStripMenuItem("Help", Nothing, Menu_Help_ProgramHelp, Menu_Help_Procedures, Menu_Help_OpenProgramFolder, ToolStripSeparator6, Menu_Help_RadiationScales, Menu_Help_AmbientalRadiation, ToolStripSeparator7, Menu_Help_RadioactiveSamples, Menu_Help_Isotopes, Menu_Help_ClinicalEffects, ToolStripSeparator8, Menu_Help_GeigerTubes, Menu_Help_GeigerTubesCase, Menu_Help_LND7312_Case)
        Menu_About = New ToolStripMenuItem("About")
        MenuStrip1 = New MenuStrip
        MenuStrip1.Items.AddRange({Menu_File, Menu_Tools, Menu_Language, Menu_Help, Menu_About})
        ToolStripButton_StartMeasure = New ToolStripButton("Start measure")
        ToolStripButton_Run = New ToolStripButton("Run")
        ToolStripButton_SaveImage = New ToolStripButton("Save image")
        ToolStrip1 = New ToolStrip
        ToolStrip1.Items.AddRange({ToolStripButton_StartMeasure, ToolStripButton_Run, ToolStripButton_SaveImage})
        StatusLabel1 = New ToolStripStatusLabel("Ready")
        StatusStrip1 = New StatusStrip
        StatusStrip1.Items.Add(StatusLabel1)
        TabPage_Operation = New TabPage("Operation")
        TabPage_Options = New TabPage("Options")
        TabPage_LogFile = New TabPage("Log file")
        TabControl1 = New TabControl With {.Dock = DockStyle.Fill}
        TabControl1.TabPages.AddRange({TabPage_Operation, TabPage_Options, TabPage_LogFile})

        GroupBox_RadiationValues = New GroupBox With {.Text = "Radiation values"}
        Label_uSh = New Label With {.Text = "uSv/h"}
        lbl_uSH = New Label With {.Text = "0"}
        Label_uRh = New Label With {.Text = "uR/h"}
        lbl_uRH = New Label With {.Text = "0"}
        Label_CPM = New Label With {.Text = "CPM"}
        lbl_CPM = New Label With {.Text = "0"}
        Label_CPS = New Label With {.Text = "CPS"}
        lbl_CPS = New Label With {.Text = "0"}
        Label_Precision = New Label With {.Text = "Precision"}
        lbl_Precision = New Label With {.Text = "0"}
        AddRows(TabPage_Operation, GroupBox_RadiationValues, 6, 6, Label_uSh, lbl_uSH, Label_uRh, lbl_uRH, Label_CPM, lbl_CPM, Label_CPS, lbl_CPS, Label_Precision, lbl_Precision)
        GroupBox_Counts = New GroupBox With {.Text = "Counts"}
        Label_TotalCounts = New Label With {.Text = "Total counts"}
        lbl_Counts = New Label With {.Text = "0"}
        Label_TotalSeconds = New Label With {.Text = "Total seconds"}
        lbl_TotalSeconds = New Label With {.Text = "0"}
        AddRows(TabPage_Operation, GroupBox_Counts, 6, 175, Label_TotalCounts, lbl_Counts, Label_TotalSeconds, lbl_TotalSeconds)
        GroupBox_ScaleUnits = New GroupBox With {.Text = "Scale units"}
        Label_SelectedUnit = New Label With {.Text = "Selected unit"}
        cmb_MeasureUnit = New MyComboBox
        AddRows(TabPage_Operation, GroupBox_ScaleUnits, 6, 260, Label_SelectedUnit, cmb_MeasureUnit)
        GroupBox_RadiationPlot = New GroupBox With {.Text = "Radiation plot"}
        Label_RadiationPlotTitle = New Label With {.Text = "Radiation plot"}
        LabelWait = New Label With {.Text = "Wait..."}
        Label_TimeLeft = New Label With {.Text = "Time left"}
        Label_TimeRight = New Label With {.Text = "Time right"}
        Label_ScrollSpeed = New Label With {.Text = "Scroll speed"}
        txt_ScrollSpeed = New MyTextBox
        Label_PlotScale = New Label With {.Text = "Plot scale"}
        txt_PlotScale = New MyTextBox
        Label_ShowCandlesticks = New Label With {.Text = "Candlesticks"}
        btn_ShowCandlesticks = New MyButton With {.Text = "Show candlesticks"}
        btn_GraphAreaOnly = New MyButton With {.Text = "Graph area only"}
        btn_OutputLinear = New MyButton With {.Text = "Output linear"}
        pbox_ScrollingScope = New PictureBox With {.Height = 100, .BorderStyle = BorderStyle.FixedSingle}
        AddRows(TabPage_Operation, GroupBox_RadiationPlot, 352, 6, Label_RadiationPlotTitle, LabelWait, Label_TimeLeft, Label_TimeRight, Label_ScrollSpeed, txt_ScrollSpeed, Label_PlotScale, txt_PlotScale, Label_ShowCandlesticks, btn_ShowCandlesticks, btn_GraphAreaOnly, btn_OutputLinear, pbox_ScrollingScope)

        GroupBox_SensorProps = New GroupBox With {.Text = "Sensor properties"}
        Label_SensorType = New Label With {.Text = "Sensor type"}
        cmb_SensorType = New MyComboBox
        Label_Sens = New Label With {.Text = "Sensitivity"}
        txt_TubeSens = New MyTextBox
        Label_Background = New Label With {.Text = "Background"}
        txt_TubeBkg = New MyTextBox
        Label_DeadTime = New Label With {.Text = "Dead time"}
        txt_TubeDeadTime = New MyTextBox
        AddRows(TabPage_Options, GroupBox_SensorProps, 6, 6, Label_SensorType, cmb_SensorType, Label_Sens, txt_TubeSens, Label_Background, txt_TubeBkg, Label_DeadTime, txt_TubeDeadTime)
        GroupBox_Controls = New GroupBox With {.Text = "Controls"}
        Label_FirSeconds = New Label With {.Text = "FIR seconds"}
        txt_FirSeconds = New MyTextBox
        Label1 = New Label
        Label5 = New Label
        AddRows(TabPage_Options, GroupBox_Controls, 6, 147, Label_FirSeconds, txt_FirSeconds, Label1, Label5)
        GroupBox_InOutSlots = New GroupBox With {.Text = "Input and output slots"}
        Label_SlotInput = New Label With {.Text = "Input slot"}
        txt_SlotIn = New MyTextBox With {.Text = "1"}
        Label_SlotOutput = New Label With {.Text = "Output slot"}
        txt_SlotOut = New MyTextBox
        AddRows(TabPage_Options, GroupBox_InOutSlots, 352, 6, Label_SlotInput, txt_SlotIn, Label_SlotOutput, txt_SlotOut)
        GroupBox_Sounds = New GroupBox With {.Text = "Sounds"}
        Label_ClickFrequency = New Label With {.Text = "Click frequency"}
        txt_ClickFrequency = New MyTextBox
        Label_ClickVolume = New Label With {.Text = "Click volume"}
        txt_ClickVolume = New MyTextBox
        Label_AlarmLevel = New Label With {.Text = "Alarm level"}
        txt_AlarmLevel = New MyTextBox
        Label_AlarmFrequency = New Label With {.Text = "Alarm frequency"}
        txt_AlarmFrequency = New MyTextBox
        Label_AlarmVolume = New Label With {.Text = "Alarm volume"}
        txt_AlarmVolume = New MyTextBox
        AddRows(TabPage_Options, GroupBox_Sounds, 352, 91, Label_ClickFrequency, txt_ClickFrequency, Label_ClickVolume, txt_ClickVolume, Label_AlarmLevel, txt_AlarmLevel, Label_AlarmFrequency, txt_AlarmFrequency, Label_AlarmVolume, txt_AlarmVolume)

        GroupBox_LogFile = New GroupBox With {.Text = "Log file"}
        Label_LogFileTime = New Label With {.Text = "Log file time"}
        txt_LogToFileTime = New MyTextBox
        btn_LogToFile = New MyButton With {.Text = "Log to file"}
        btn_LogChangeNames = New MyButton With {.Text = "Change names"}
        btn_LogFormatCPH = New MyButton With {.Text = "Log format CPH"}
        chk_ExportWithHeader = New CheckBox With {.Text = "Export with header"}
        lbl_FieldSeparator = New Label With {.Text = "Field separator"}
        txt_FieldSeparator = New MyTextBox
        lbl_DecimalSeparator = New Label With {.Text = "Decimal separator"}
        txt_DecimalSeparator = New MyTextBox
        btn_SendLogFileToFtp = New MyButton With {.Text = "Send log file to FTP"}
        btn_SendDataToHttp = New MyButton With {.Text = "Send data to HTTP"}
        AddRows(TabPage_LogFile, GroupBox_LogFile, 6, 6, Label_LogFileTime, txt_LogToFileTime, btn_LogToFile, btn_LogChangeNames, btn_LogFormatCPH, chk_ExportWithHeader, lbl_FieldSeparator, txt_FieldSeparator, lbl_DecimalSeparator, txt_DecimalSeparator, btn_SendLogFileToFtp, btn_SendDataToHttp)
        GroupBox_ImagesAndFtp = New GroupBox With {.Text = "Images and FTP"}
        Label_LogImagesTime = New Label With {.Text = "Log images time"}
        txt_LogToImagesTime = New MyTextBox
        btn_LogToImages = New MyButton With {.Text = "Log to images"}
        btn_SendImagesToFtp = New MyButton With {.Text = "Send images to FTP"}
        Label_ImageFormat = New Label With {.Text = "Image format"}
        cmb_LogImageType = New MyComboBox
        btn_WebSettings = New MyButton With {.Text = "Web settings"}
        txt_UserText = New TextBox
        AddRows(TabPage_LogFile, GroupBox_ImagesAndFtp, 352, 6, Label_LogImagesTime, txt_LogToImagesTime, btn_LogToImages, btn_SendImagesToFtp, Label_ImageFormat, cmb_LogImageType, btn_WebSettings, txt_UserText)

        ClientSize = New Size(700, 440)
        Controls.AddRange({TabControl1, StatusStrip1, ToolStrip1, MenuStrip1})
    End Sub

    Private Sub AddRows(ByVal Page As TabPage, ByVal Box As GroupBox, ByVal X As Integer, ByVal Y As Integer, ByVal ParamArray Rows() As Control)
        For I As Integer = 0 To Rows.Length - 1
            Rows(I).SetBounds(8 + 170 * (I Mod 2), 20 + 28 * (I \ 2), 160, Rows(I).Height)
        Next
        Box.Controls.AddRange(Rows)
        Box.SetBounds(X, Y, 340, Rows.Last.Bottom + 8)
        Page.Controls.Add(Box)
    End Sub
#End Region
End Class
