' Runs a counting measurement on the main form. Loading the form or clicking the start button
' creates a CounterReader for the slot typed in txt_SlotIn, clears both totals and restarts
' Timer1sec. Each timer tick then adds the reader's delta counts to a running total, advances the
' seconds tally by one and shows both in labels. The reader and both totals are shared between
' these two handlers, and a tick relies on StartMeasure having run first to set the reader.
Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic.FileIO
Imports System
Imports System.Threading.Thread
Imports System.IO.FileMode
Imports System.IO.FileAccess
Imports System.IO.FileShare
Imports System.Globalization.CultureInfo
Imports System.Math
Imports System.Drawing.Drawing2D.Matrix
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses, such as the one on StartMeasure, can attach to
    ''' these controls' events.
    ''' </summary>
    Friend WithEvents ToolStripButton_StartMeasure As ToolStripButton
    Friend WithEvents Menu_Help_ProgramHelp As ToolStripMenuItem
    Friend WithEvents Menu_Help_RadiationScales As ToolStripMenuItem
    Friend WithEvents Menu_Help_AmbientalRadiation As ToolStripMenuItem
    Friend WithEvents Menu_Language As ToolStripMenuItem
    Friend WithEvents Menu_Language_English As ToolStripMenuItem
    Friend WithEvents Menu_Language_Italian As ToolStripMenuItem
    Friend WithEvents Menu_Language_Francais As ToolStripMenuItem
    Friend WithEvents Menu_Language_Espanol As ToolStripMenuItem
    Friend WithEvents Menu_Language_Deutsch As ToolStripMenuItem
    Friend WithEvents Menu_SensorType As ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_LND7312 As ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_LND712 As ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_SBM20 As ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_STS5 As ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_SI29BG As ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_2xBPW34 As ToolStripMenuItem
    Friend WithEvents Menu_Defaults_Sensor_1xBPW34 As ToolStripMenuItem
    Friend WithEvents Menu_Help_Procedures As ToolStripMenuItem
    Friend WithEvents Menu_Tools_RadiationEnergy As ToolStripMenuItem
    Friend WithEvents Menu_Tools_ShowAnalogGauge As ToolStripMenuItem
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage_Operation As TabPage
    Friend WithEvents TabPage_Options As TabPage
    Friend WithEvents Menu_Defaults_Sensor_2xSBM20 As ToolStripMenuItem
    Friend WithEvents TabPage_LogFile As TabPage
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents Menu_Tools_SoundDefaults As ToolStripMenuItem
    Friend WithEvents Menu_Tools_AllParamsDefaults As ToolStripMenuItem
    Friend WithEvents Menu_Tools_AllSensorDefaults As ToolStripMenuItem
    Friend WithEvents GroupBox_LogFile As GroupBox
    Friend WithEvents txt_LogToFileTime As MyTextBox
    Friend WithEvents Label_LogFileTime As Label
    Friend WithEvents GroupBox_ImagesAndFtp As GroupBox
    Friend WithEvents btn_LogToFile As MyButton
    Friend WithEvents lbl_TotalSeconds As Label
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents Menu_Help_RadioactiveSamples As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents Menu_Help_Isotopes As ToolStripMenuItem
    Friend WithEvents txt_PlotScale As MyTextBox
    Friend WithEvents Label_PlotScale As Label
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents Menu_File_SavePlotImage As ToolStripMenuItem
    Friend WithEvents btn_LogToImages As MyButton
    Friend WithEvents txt_LogToImagesTime As MyTextBox
    Friend WithEvents Label_LogImagesTime As Label
    Friend WithEvents btn_SendImagesToFtp As MyButton
    Friend WithEvents btn_WebSettings As MyButton

    ''' <summary>
    ''' A new reader replaces this one on each start, and every tick reads from whichever instance
    ''' is current.
    ''' </summary>
    Private Reader As CounterReader
    ''' <summary>
    ''' Sum of all delta counts read since the last start.
    ''' </summary>
    Private MeasureCounts As Integer
    ''' <summary>
    ''' Number of ticks since the last start, each counted as one second.
    ''' </summary>
    Private MeasureSeconds As Integer

    Private Sub StartMeasure(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load, ToolStripButton_StartMeasure.Click
        ' Val reads the leading number of the text and gives 0 for empty or non-numeric text, so
        ' "3x" gives slot 3; CInt then rounds any fraction to the nearest integer.
        Reader = New CounterReader(CInt(Val(txt_SlotIn.Text)), 500)
        MeasureCounts = 0
        MeasureSeconds = 0
        ' Stopping before starting restarts the interval, so a restart mid-measurement doesn't
        ' produce an early tick that is counted against the new totals.
        Timer1sec.Stop()
        Timer1sec.Start()
    End Sub

    Private Sub Timer1sec_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1sec.Tick
        ' Example: three ticks reading 4, 0 and 7 leave MeasureCounts at 11 and MeasureSeconds at
        ' 3.
        MeasureCounts += Reader.ReadDeltaCounts()
        MeasureSeconds += 1
        ' The labels show raw totals only; no rate is computed here.
        lbl_Counts.Text = MeasureCounts.ToString
        lbl_TotalSeconds.Text = MeasureSeconds.ToString
    End Sub
End Class
