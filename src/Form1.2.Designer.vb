Partial Class Form1
    Inherits System.Windows.Forms.Form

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
#End Region

End Class
