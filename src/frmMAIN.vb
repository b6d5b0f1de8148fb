' Declares the main form's shared state: Modbus TCP and serial counters and error tallies, display
' flags, month labels, a reading count and a 251-slot register array. It also declares the
' designer-managed controls and the disposal of its component container. Field initializers run
' before the constructor calls InitializeComponent.
Imports System.ComponentModel
Imports AxiStripChartXControl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMAIN
    Inherits System.Windows.Forms.Form

    Public modBUSTCPCounter As Integer = 0
    ''' <summary>
    ''' A Byte holds only 0 to 255, so these error tallies have a far smaller range than the Integer
    ''' counters beside them.
    ''' </summary>
    Dim TCPModBUSErrors As Byte = 0
    Public modBUSSERIALCounter As Integer = 0
    Dim SERIALmodBUSErrors As Byte = 0

    Dim Flasher As Boolean = False

    Dim ChartCursor As Cursor = Cursors.Default

    Dim PreviousSecond As Integer = 0
    ''' <summary>
    ''' New Object(11) creates 12 elements, indexes 0 to 11, so a month numbered 1 to 12 sits at
    ''' index month minus 1.
    ''' </summary>
    Public ShortMonths As Object() = New Object(11) {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}
    Public NumberOfReadings As Long = 0

    Public ForcedUpdate As Boolean = True

    Public BusyGettingData As Boolean

    ''' <summary>
    ''' Declaring (250) gives 251 elements, indexes 0 to 250.
    ''' </summary>
    Dim Registers(250) As Integer


    Dim modBUSRet As Boolean
  
    Dim modBUSError As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form's Dispose still runs if disposing the component
        ' container throws.
        Try
            ' When disposing is False, the call comes from finalization, and the managed container
            ' is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a new instance moves the
    ''' handlers to it.
    ''' </summary>
    Friend WithEvents lbllbsMMscf As System.Windows.Forms.Label
    Friend WithEvents lbsmmscf As System.Windows.Forms.Label
    Friend WithEvents lblDewPoint As System.Windows.Forms.Label
    Friend WithEvents dewpoint As System.Windows.Forms.Label
    Friend WithEvents LED_COMMS As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AL1 As System.Windows.Forms.Label
    Friend WithEvents AL2 As System.Windows.Forms.Label
    Friend WithEvents AL3 As System.Windows.Forms.Label
    Friend WithEvents AL4 As System.Windows.Forms.Label
    Friend WithEvents lblSTATUS As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblMODE As System.Windows.Forms.Label
    Friend WithEvents lblGASPHASE As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblGASPHASECOUNTDOWN As System.Windows.Forms.Label
    Friend WithEvents gasPhaseCountDown As System.Windows.Forms.Label
    Friend WithEvents settleCycles As System.Windows.Forms.Label
    Friend WithEvents lblSETTLECYCLES As System.Windows.Forms.Label
    Friend WithEvents calCycles As System.Windows.Forms.Label
    Friend WithEvents lblCALCYCLES As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents tmrmodBUSSERIAL As System.Windows.Forms.Timer
    Friend WithEvents comboFLOWUNIT As System.Windows.Forms.ComboBox

End Class
