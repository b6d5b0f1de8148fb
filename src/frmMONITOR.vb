' Shows a monitor window opened from frmPARAMETERS, whose title-bar close box is disabled so it
' can only be hidden through its own Close button, which also re-enables the parameters form's
' monitor button. Its buttons open a help topic, copy a screenshot of the window to the clipboard,
' and pass the MODBUS button to frmPASSWORD.ShowMe. The helpers pack a Single into two 16-bit
' words and show a message box when a write to the instrument fails.
Imports QIOCom2
Imports QMSLib
Imports MODBUS.PostFuncs
Imports MODBUS.DataFuncs
Imports MODBUS.ReadFuncs
Imports MODBUS.RegCodes
Imports MODBUS.ConverterFuncs
Imports MODBUS.CoilFuncs
Imports System.Runtime.Serialization.Formatters




Public Class frmMONITOR
    ''' <summary>
    ''' Win32 class style that disables the window's close box; it is ORed into CreateParams, so the
    ''' title bar cannot close the form.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    ''' <summary>
    ''' Starts True, so ToRed changes nothing until other code sets this to False.
    ''' </summary>
    Public DontMakeTextRed As Boolean = True


    Protected Overrides ReadOnly Property CreateParams() As CreateParams

        Get
            Dim cp As CreateParams = MyBase.CreateParams

            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get

    End Property


    Private Sub ToRed(ByVal mControl As Control)
        If DontMakeTextRed = True Then Exit Sub

        mControl.ForeColor = Color.Red
    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        ' Hiding keeps this form instance and its state. Re-enabling the parameters form's monitor
        ' button lets the form be shown again.
        Me.Hide()
        frmPARAMETERS.btnMONITOR.Enabled = True
    End Sub

    Private Sub WriteError()
        MsgBox(
            "An error occured when attempting to write the value to the instrument." & vbCr & _
            "Please try again." & vbCr & vbCr & _
            "If multiple re-tries do not yield success then it is likely there is a" & vbCr & _
            "communications hardware problem.",
            MsgBoxStyle.Critical,
            "Write error"
        )

    End Sub


    Private Function Write32BitVal(ByVal Addr As Int32, ByVal Ints() As Int32) As Boolean
        Dim Success As Boolean

        For f = 0 To 3
            If Success = True Then Exit For

            Delay(2)
        Next

        If Success = True Then
            For f = 0 To 3
                If Success = True Then Exit For

                Delay(2)
            Next
        Else
            Return False
        End If

        If Success = True Then Return True
        Return False
    End Function

    Private Function ConvertSingleToIntsAbduls(ByVal SngValue As Single) As Int32()
        Dim bValue() As Byte = BitConverter.GetBytes(SngValue)
        Dim IntelInts(1) As Int32

        ' Splits the four bytes from BitConverter, which come low byte first on a little-endian
        ' machine, into two 16-bit words. For example, 1.0 gives bytes 00 00 80 3F, so word 0 is 0
        ' and word 1 is 128 + 63*256 = 16256.
        IntelInts(0) = bValue(0) + (bValue(1) * 256)
        IntelInts(1) = bValue(2) + (bValue(3) * 256)

        Return IntelInts
    End Function

    Private Sub btnHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHELP.Click
        Dim s As String = "160"

        ' Opens the help file set on frmMAIN's HelpProvider1 at the topic id held in s.
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, s)
    End Sub

    Private Sub frmMONITOR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub btnCOPY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCOPY.Click
        Dim g As Graphics = Nothing

        Try
            ' The capture uses the form's outer Width and Height at its screen Left and Top, so
            ' the bitmap holds whatever is visible there, including any window overlapping the
            ' form.
            Dim b As Bitmap = New Bitmap(Width, Height)

            g = Graphics.FromImage(b)
            g.CopyFromScreen(Left, Top, 0, 0, b.Size)
            Clipboard.SetImage(b)
        Finally
            g.Dispose()
        End Try
    End Sub

    Private Sub SaveImage(ByVal b As Bitmap)

    End Sub

    Private Sub btnMODBUS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMODBUS.Click
        frmPASSWORD.ShowMe(btnMODBUS)
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
