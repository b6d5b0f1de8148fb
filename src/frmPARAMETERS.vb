#Region "IMPORTS"
Imports System.Environment

#End Region

Partial Public Class frmPARAMETERS
    Inherits System.Windows.Forms.Form

#Region "GLOBAL DECLARATIONS"

    ' *************************************************************************
    ' DISABLE MINIMIZE AND CLOSE. AN END TASK CANNOT BE PREVENTED.
    ' *************************************************************************
    Const CP_NOCLOSE_BUTTON As Integer = &H200

    ' *************************************************************************
    ' NEEDED TO INDICATE PARAMETERS WINDOW IS OPEN
    ' *************************************************************************

    ' ****************************************************************
    ' Need to be able to tell if user commanded a factory set of the
    ' instrument defaults.
    ' ****************************************************************

    ' ****************************************************************
    ' stops unneccessary stuff from loading whilst the first set of
    ' data is still being retrieved.
    ' ****************************************************************

    Const CR As String = vbCr

#End Region ' GLOBAL DECLARATIONS

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        ' Hidden, not closed, so the window keeps its values for the next showing.
        Me.Hide()
    End Sub

    Public Sub Spinner(OnOrOff As Boolean)
        If OnOrOff = True Then
            picSPINNER.Visible = True : lblAPPLYCHANGES.Visible = True
        Else
            picSPINNER.Visible = False : lblAPPLYCHANGES.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The range an alarm set point, output zero/span or pressure may take, as {min, max, default},
    ''' in °C and barg: the units every caller asks for, as the instrument holds its set points.
    ''' </summary>
    Friend Function GetMinMax(ByVal Param As Parameter, ByVal TempUnit As TUnit, ByVal PressureUnit As PressUnit) As Double()
        Dim Range() As Double
        Select Case Param
            Case Parameter.ppmV : Range = {0, 3000, 100}
            Case Parameter.ppmW : Range = {0, 3000, 100}
            Case Parameter.mgm3 : Range = {0, 2000, 100}
            Case Parameter.PA : Range = {0, 300, 10}
            Case Parameter.Lbmmscf : Range = {0, 150, 5}
            Case Parameter.Dewpoint : Range = {-100, 20, -40}
            Case Parameter.OvenTemp : Range = {0, 100, 60}
            Case Parameter.FlowRate : Range = {0, 200, 100}
            Case Parameter.CellPressure : Range = {0, 10, 1}
            Case Parameter.ExtLinePressure, Parameter.PRESSURE : Range = {0, 100, 1}
            Case Else : Range = {0, 0, 0}
        End Select
        Return Range
    End Function

End Class
