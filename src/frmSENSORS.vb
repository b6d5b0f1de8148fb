Imports System.IO.Ports
Imports System.Threading
Imports System.Xml.Serialization
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSENSORS
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtREF3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDF4 As System.Windows.Forms.TextBox
    Friend WithEvents txtREF4 As System.Windows.Forms.TextBox
    Friend WithEvents btnCLEARCHANGES As System.Windows.Forms.Button
    Friend WithEvents txtDF5 As System.Windows.Forms.TextBox
    Friend WithEvents txtDF6 As System.Windows.Forms.TextBox
    Friend WithEvents txtDF7 As System.Windows.Forms.TextBox
    Friend WithEvents txtDF8 As System.Windows.Forms.TextBox
    Friend WithEvents txtDF9 As System.Windows.Forms.TextBox
    Friend WithEvents txtDF10 As System.Windows.Forms.TextBox
    Friend WithEvents txtDF11 As System.Windows.Forms.TextBox
    Friend WithEvents txtDF12 As System.Windows.Forms.TextBox
    Friend WithEvents txtREF5 As System.Windows.Forms.TextBox
    Friend WithEvents txtREF6 As System.Windows.Forms.TextBox
    Friend WithEvents txtREF7 As System.Windows.Forms.TextBox
    Friend WithEvents txtREF8 As System.Windows.Forms.TextBox
    Friend WithEvents txtREF9 As System.Windows.Forms.TextBox
    Friend WithEvents txtREF10 As System.Windows.Forms.TextBox
    Friend WithEvents txtREF11 As System.Windows.Forms.TextBox
    Friend WithEvents txtREF12 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btnRESETCDRYER As System.Windows.Forms.Button
    Friend WithEvents btnRESETMOISTGEN As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblSENSCORRECTION As System.Windows.Forms.Label
    Friend WithEvents txtSENCORRECT As System.Windows.Forms.TextBox
    Friend WithEvents txtRFPHASETIME As System.Windows.Forms.TextBox
    Friend WithEvents txtCLEARCHANGES As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnSETDEFAULTS As System.Windows.Forms.Button

    ''' <summary>
    ''' Starts False on every new instance of the form.
    ''' </summary>
    Public GotFirstLotOfData As Boolean = False 'set to default
    ''' <summary>
    ''' While this is True, change events are not logged. It has to be set False once the initial
    ''' values are in place, or edits made by the operator will not reach the change log.
    ''' </summary>
    Public LoadingValues As Boolean = True 'default set to true.  So that change events are not logged to change log file during initialize
    Private ResetDryerPending As Boolean = False  'reset dryer pending set to false.  Will be changed to true later if user presses reset dryer button
    Private ResetMoistGenPending As Boolean = False  'reset moist gen pending set to false.  Will be changed to true later if user presses reset moist gen button

    ''' <summary>
    ''' Win32 window class style bit (CS_NOCLOSE). When it is added to the form's class style, the
    ''' title-bar close box and the system menu Close item are disabled, so the form has to be
    ''' closed by a button.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    ''' <summary>
    ''' InitializeComponent must run first. Until it does, every control field below is Nothing, and
    ''' any code that touches one throws a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base Form always releases its window handle and child
        ' controls, even if disposing a component throws.
        Try
            ' The components are only disposed on an explicit Dispose call. When disposing is
            ' False the call comes from the finalizer, and other managed objects may already have
            ' been finalized.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
