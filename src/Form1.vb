' Declares the controls, measurement settings and counter state of a Windows Forms window for a
' scanning measurement with label readouts, an alert list, on/off bulb pictures and logbook menu
' items. The constructor builds the controls, the scan parameters and timing fields hold per-scan
' settings, and the DAQmx fields hold a counter-input task and its reader. Dispose releases the
' designer's component container before the base form disposes itself.
Imports System.Data.OleDb
Imports System.Threading
Imports NationalInstruments.DAQmx
Imports System.Timers
Imports System.Drawing
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field stays Nothing until InitializeComponent assigns it, and any handler
    ''' bound with a Handles clause is attached at that assignment.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents oPanel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents opb_sm As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents opb_xraysource As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents opb_sh As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents opb_iv As System.Windows.Forms.Label
    Friend WithEvents opb_tr As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents opb_chi As System.Windows.Forms.Label
    Friend WithEvents opb_phi As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents outputBox2 As System.Windows.Forms.Label
    Friend WithEvents outputBox3 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents outputBox1 As System.Windows.Forms.Label
    Friend WithEvents OutPutBox11 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents opb_alert As System.Windows.Forms.ListBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents caution_off As System.Windows.Forms.Label
    Friend WithEvents caution_on As System.Windows.Forms.Label
    Friend WithEvents xBulbOff As System.Windows.Forms.PictureBox
    Friend WithEvents xBulbOn As System.Windows.Forms.PictureBox
    Friend WithEvents Banner As System.Windows.Forms.PictureBox
    Friend WithEvents Measurement_DATOM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents outputBox1a As System.Windows.Forms.Label
    Friend WithEvents LogbookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_Logbook_Update As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tools_Logbook_Print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents hide_panel As System.Windows.Forms.Panel
    Friend WithEvents btn_hide_panel As System.Windows.Forms.Label

#Region "variables"
    ''' <summary>
    ''' Public so that other code can read or set them; as Integer fields they start at 0 until
    ''' assigned.
    ''' </summary>
    Public pincode5 As Integer
    Public pincode3, rinout As Integer
    Public pincode2 As Integer
    Public pincode4, pincode6, pincode8, pincode7, pincode9, pincode10 As Integer
    Public DataFileName As String
    ''' <summary>
    ''' Public and False by default, so a stop holds only after some code sets it.
    ''' </summary>
    Public EmergencyStop As Boolean
    'Measurement paramters
    Private StartAngle, ReferenceAngle, EndAngle, ScanRange, StepSize, SlewRange As Single
    Private Ymax As Integer
    Private radian As Double
    Private lambda As Double
    Private stepspercircle As Integer
    Private dplaces As Integer
    Private pulsewidth As Integer
    Private pulsedelay As Integer
    ' Timer counts seconds since midnight, so a wait takes the time since Start modulo a day
    ' and ends across midnight too.
    Private Start As Double
    Private Finish As Double
    Private Title As String = "CalroVan Pakistan"
    Private scanmode As String
    ''' <summary>
    ''' A VB array bound of 11 gives indices 0 to 11, so each array holds 12 label references, one
    ''' per scale position.
    ''' </summary>
    Private xbScale(11), xtscale(11), ylScale(11), yrScale(11) As Label


    Private data_file As String
    Private all_lines() As String
    Private srn As Integer
    ''' <summary>
    ''' These two factors are reciprocals (1.135646687697161 × 0.8805555555555555 ≈ 1.0), so
    ''' converting one way and then back returns the starting value; changing one requires changing
    ''' the other.
    ''' </summary>
    Private degreesPerUnit As Double = 1.135646687697161
    Private unitsPerDegree As Double = 0.8805555555555555

    ''' <summary>
    ''' Task resolves to the DAQmx task here, since System.Threading holds no type of that name.
    ''' </summary>
    Private myTask As Task
    ''' <summary>
    ''' Edge type, count direction, reader and last reading belong to one counter-input channel that
    ''' counts edges; the unsigned 32-bit reading matches the counter's unsigned count.
    ''' </summary>
    Private edgeType As CICountEdgesActiveEdge
    Private countDirection As CICountEdgesCountDirection
    Private myCICounterReader As CounterReader
    Private myReading As UInt32
#End Region

    ''' <summary>
    ''' InitializeComponent must run first, because every control field is Nothing before it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' When disposing is False (finalizer path), managed components are left untouched and
            ' only the base cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
