''' <summary>
''' A form that edits calibration settings for a device, with each edit control next to a label that
''' shows the current value. Each edit handler calls Changed, which turns a control red when it
''' differs from its label and enables Apply. ApplyChanges sets GLOBALS.MyCommsStatus.WritePending
''' and starts tmrCHECKBUSY. Once CanIWrite is true, the timer calls WriteValues, which writes only
''' the red fields to their registers, turns them black on success and then sends the command to
''' register 198. Red forecolor is the only record of a pending edit. GLOBALS.CalFormLoaded stops
''' Changed from marking anything until the form has been shown.
''' </summary>
Public Class frmCALIBRATION
    Inherits System.Windows.Forms.Form

    Public CalWindowShowing As Boolean = False
    Public GotFirstLotOfData As Boolean = False


    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' Adding &H200 to the window class style disables the system close button, so
            ' btnCLOSE, which hides the form, is the only way to dismiss it.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property


    Private Sub Label8_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Shows or hides the spinner and the applying changes label
    ''' </summary>
    Public Sub Spinner(OnOrOff As Boolean)
        If OnOrOff = True Then
            picSPINNER.Visible = True : lblAPPLYCHANGES.Visible = True
        Else
            picSPINNER.Visible = False : lblAPPLYCHANGES.Visible = False
        End If
    End Sub

    Private Sub btnCLOSE_Click(sender As Object, e As EventArgs) Handles btnCLOSE.Click
        ' Hiding instead of closing keeps this instance and its control values alive for the next
        ' time it is shown.
        Me.Hide()
        GLOBALS.CalFormShowing = False 'just for info

    End Sub


    ''' <summary>
    ''' Setting each control raises its change event, which calls Changed. The values now match
    ''' their labels, so each control turns black. CDec throws on label text that is not numeric,
    ''' and a NumericUpDown throws if the value is outside its Minimum and Maximum.
    ''' </summary>
    Public Sub ShowNowValuesInAdjust()
        comboGASSOURCE.SelectedItem = lblGASSOURCENOW.Text
        txtGASVALUE.Text = lblEXTGASVALUENOW.Text

        comboHOLD.SelectedItem = lblHOLD.Text
        updownNUMCYCLES.Value = CDec(lblNUMCYCLES.Text)
        comboMANAUTO.SelectedItem = lblMANAUTO.Text

        updownCALINTERVAL.Value = CDec(lblCALINTERVAL.Text)
        updownHOUR.Value = CDec(lblHOUROFDAY.Text)
        txtSETTLECYCLES.Text = lblSETTLECYCLES.Text
        txtCALCYCLES.Text = lblCALCYCLES.Text
    End Sub

    Private Sub frmCALIBRATION_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Function IsRed(mControl As Control) As Boolean
        ' A red forecolor means the user changed the control and it has not yet been written
        ' successfully.
        If mControl.ForeColor = Color.Red Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns False at the first failed register write and leaves the remaining red fields red for
    ''' the next attempt. Returns True after all settings are written, even if the oven check stops
    ''' the start command or the register 198 write fails, because those cases show their own
    ''' messages. Conversion errors are thrown to tmrCHECKBUSY_Tick.
    ''' </summary>
    Private Function WriteValues() As Boolean
        Dim iADVANCEDD As Integer = 0, iCalIntervalHour As Integer = 0, iFinalWrite As Integer = 0, iPostCalHoldCycles As Integer = 0
        Dim boolWRITE As Boolean = False 'assume error initially
        Dim bResult As Boolean = True
        Dim myCollection As Collection

        ' Register 23 packs gas source in bit 14 (16384), hold in bit 13 (8192), auto mode in bit
        ' 15 (32768) and cycle count in the low byte. A field that is not red is copied from the
        ' current register value. Example: the register holds &HA005 and only cycles is edited to
        ' 7, giving 0 + 8192 + 32768 + 7 = 40967 (&HA007).
        iADVANCEDD = GLOBALS.GetRegister(23) 'get current settings
        iCalIntervalHour = GLOBALS.GetRegister(25)

        If IsRed(comboGASSOURCE) = True Then
            ' Because iFinalWrite starts at 0, a red combo with any other choice leaves this bit
            ' clear. The same holds for the hold and auto bits below.
            If comboGASSOURCE.SelectedItem = "EXTERNAL" Then
                iFinalWrite += 16384
            End If
        Else
            iFinalWrite += iADVANCEDD And 16384
        End If

        If IsRed(comboHOLD) = True Then
            If comboHOLD.SelectedItem = "ON" Then
                iFinalWrite += 8192
            Else
                'leave bit as is!
            End If
        Else
            iFinalWrite += iADVANCEDD And 8192
        End If

        If IsRed(comboMANAUTO) = True Then
            If comboMANAUTO.SelectedItem = "AUTOMATIC" Then
                iFinalWrite += 32768
            Else
                'leave bit as is!
            End If
        Else
            iFinalWrite += iADVANCEDD And 32768
        End If


        If IsRed(updownNUMCYCLES) = True Then
            iFinalWrite += updownNUMCYCLES.Value
        Else
            iFinalWrite += iADVANCEDD And 255
        End If

        ' These four controls share one register, so a single successful write turns them all
        ' black together.
        myCollection = New Collection()
        myCollection.Add(comboGASSOURCE)
        myCollection.Add(comboHOLD)
        myCollection.Add(comboMANAUTO)
        myCollection.Add(updownNUMCYCLES)

        boolWRITE = GLOBALS.WriteSingleRegister(23, iFinalWrite)
        If boolWRITE = True Then
            For Each ThisControl As Control In myCollection
                ThisControl.ForeColor = Color.Black
            Next
        Else
            Return False
        End If

        Dim ARR_ints(2) As Integer
        If IsRed(txtGASVALUE) = True Then
            ' The Single is split into two 16-bit words for registers 26 and 27. Text that does
            ' not parse as a Single throws, and the caller reports a failed write. If register 27
            ' fails after 26 succeeded, the text stays red and the whole pair is resent next time.
            ARR_ints = GLOBALS.ConvertSingleToInts(CType(txtGASVALUE.Text, Single))
            boolWRITE = GLOBALS.WriteSingleRegister(26, ARR_ints(0))
            If boolWRITE = True Then
                'WRITE THE SECOND 16 BITS...
                boolWRITE = GLOBALS.WriteSingleRegister(27, ARR_ints(1))
                If boolWRITE = True Then
                    txtGASVALUE.ForeColor = Color.Black
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End If
        ' CInt throws on text that is not numeric. tmrCHECKBUSY_Tick catches it and reports a
        ' failed write.
        If IsRed(txtSETTLECYCLES) = True Then
            ARR_ints(0) = CInt(txtSETTLECYCLES.Text)
            boolWRITE = GLOBALS.WriteSingleRegister(118, ARR_ints(0))
            If boolWRITE = True Then
                txtSETTLECYCLES.ForeColor = Color.Black
            Else
                Return False
            End If
        End If
        If IsRed(txtCALCYCLES) = True Then
            ARR_ints(0) = CInt(txtCALCYCLES.Text)
            boolWRITE = GLOBALS.WriteSingleRegister(119, ARR_ints(0))
            If boolWRITE = True Then
                txtCALCYCLES.ForeColor = Color.Black
            Else
                Return False
            End If
        End If
        ' Register 25 holds the calibration interval in bits 0 to 9 (mask 1023) and the hour in
        ' bits 10 to 14 (mask &H7C00). Example: interval 12 and hour 6 give 12 + (6 << 10) = 6156.
        iFinalWrite = 0
        If IsRed(updownCALINTERVAL) = True Then
            iFinalWrite += updownCALINTERVAL.Value
        Else
            iFinalWrite = iCalIntervalHour And 1023 '0000001111111111
        End If

        If IsRed(updownHOUR) = True Then
            ' << binds tighter than And, so the hour is shifted first and then masked, which keeps
            ' it to five bits.
            iFinalWrite += Convert.ToInt64(updownHOUR.Value) << 10 And &H7C00 '0111110000000000
        Else
            iFinalWrite += iCalIntervalHour And &H7C00 '0111110000000000
        End If

        boolWRITE = GLOBALS.WriteSingleRegister(25, iFinalWrite)
        If boolWRITE = True Then
            updownCALINTERVAL.ForeColor = Color.Black
            updownHOUR.ForeColor = Color.Black
        Else
            Return False
        End If


        Dim iANS As MsgBoxResult

        'Can't start a calibration if the oven temp is not stable!
        If GLOBALS.QMAVariables.WarningsBits.OvenTempNotStable = True Then
            ' Returning True here means the settings writes above count as a success, but the
            ' register 198 command is never sent.
            iANS = MsgBox("Calibration cannot be started if the oven temperature is not stable." & vbCr & "Try again when the oven temperature is stable.", vbExclamation, "Calibration")
            'Very simplisitc, if you can't start because the oven temp is not stable, you might as well assume that 
            'the other flow values are not stable
            Return True
        End If


        ' The start button, spinner and cursor stay in their busy state until the command below
        ' finishes.
        btnSTARTCAL.Enabled = False
        Spinner(True)
        GLOBALS.SetCursor(Me, Cursors.AppStarting)

        'Ok, we need to stop the tmrs a write this single register here and now, so we don't get comet 36 bus timeout!
        If GLOBALS.MyConnectionType = GLOBALS.ConnectionType.Serial Then
            ' Only the polling timer for the active connection type is stopped. The 500 ms delay
            ' lets any poll already in progress finish before this write uses the bus.
            frmMAIN.tmrmodBUSSERIAL.Stop()
        ElseIf GLOBALS.MyConnectionType = GLOBALS.ConnectionType.TCP Then
            frmMAIN.tmrmodBUSTCP.Stop()
        End If
        GLOBALS.DelaymS(500)
        'CLEAR error flags (datahold)
        boolWRITE = GLOBALS.WriteSingleRegister(198, 52) '(get sensor calibration register address)

        ' The same timer that was stopped is restarted, whatever the result of the write.
        If GLOBALS.MyConnectionType = GLOBALS.ConnectionType.Serial Then
            frmMAIN.tmrmodBUSSERIAL.Start()
        ElseIf GLOBALS.MyConnectionType = GLOBALS.ConnectionType.TCP Then
            frmMAIN.tmrmodBUSTCP.Start()
        End If


        btnSTARTCAL.Enabled = True
        Spinner(False)
        GLOBALS.SetCursor(Me, Cursors.Default)
        If boolWRITE = True Then
            MsgBox("Calibration started successfully", vbInformation, "Calibration")
        Else
            MsgBox("Could not start a calibration" & vbCr & vbCr & "You might want to try again", vbCritical, "Calibration")
        End If
        Return True


    End Function


    ''' <summary>
    ''' Fires repeatedly until CanIWrite is set. The timer then stops itself first, so WriteValues
    ''' runs only once per Apply.
    ''' </summary>
    Private Sub tmrCHECKBUSY_Tick(sender As Object, e As EventArgs) Handles tmrCHECKBUSY.Tick
        Dim boolSUCCESS As Boolean = False
        If GLOBALS.MyCommsStatus.CanIWrite = True Then
            tmrCHECKBUSY.Stop()
            'OK, send the command
            'The write is just about to take place

            ' Text that will not convert to a number fails the write like a communication error,
            ' so the flags, spinner and cursor below are still cleared.
            Try
                ' Any exception, such as a bad number in a text box, becomes a failure. The
                ' cleanup steps below still run.
                boolSUCCESS = WriteValues()
            Catch ex As Exception
                boolSUCCESS = False
            End Try

            Spinner(False)

            If boolSUCCESS = False Then
                ' Apply is re-enabled only after a failure, so the red fields that remain can be
                ' retried.
                btnAPPLY.Enabled = True
                MsgBox("Communication errors occured while attempting to write new values." & vbCr & vbCr & "You might want to try again.", vbCritical, "Write error")
            End If

            GLOBALS.SetCursor(Me, Cursors.Default)


            ' Both flags are cleared on success and on failure, so another write needs a new Apply
            ' and a new CanIWrite.
            GLOBALS.MyCommsStatus.WritePending = False
            GLOBALS.MyCommsStatus.CanIWrite = False 'set this false!
        End If

    End Sub

    Private Sub btnHELP_Click(sender As Object, e As EventArgs) Handles btnHELP.Click
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "170")
    End Sub

    ''' <summary>
    ''' Compares an edit control with the label that shows its current value. Combos compare
    ''' SelectedItem with the label text, updowns compare as Double (so label "5.0" matches value
    ''' 5), and text boxes compare raw text. Apply is enabled by the first difference and is never
    ''' disabled here.
    ''' </summary>
    Private Sub Changed(mControl As Control, CompareTo As Control)
        If GLOBALS.CalFormLoaded = False Then Exit Sub 'do nothing until the form is shown!
        Dim boolMODIFIED As Boolean = False
        If TypeOf mControl Is ComboBox Then
            Dim Combo As ComboBox = CType(mControl, ComboBox)
            If Combo.SelectedItem <> CompareTo.Text Then
                Combo.ForeColor = Color.Red : boolMODIFIED = True
            Else
                Combo.ForeColor = Color.Black
            End If

        ElseIf TypeOf mControl Is NumericUpDown Then
            Dim UpDown As NumericUpDown = CType(mControl, NumericUpDown)
            If Convert.ToDouble(UpDown.Value) <> CType(CompareTo.Text, Double) Then
                UpDown.ForeColor = Color.Red : boolMODIFIED = True
            Else
                UpDown.ForeColor = Color.Black
            End If

        ElseIf TypeOf mControl Is TextBox Then
            Dim TextB As TextBox = CType(mControl, TextBox)
            If TextB.Text <> CompareTo.Text Then
                TextB.ForeColor = Color.Red : boolMODIFIED = True
            Else
                TextB.ForeColor = Color.Black
            End If
        End If

        'only makes the apply button enabled when the value changes at least once
        If boolMODIFIED = True Then btnAPPLY.Enabled = True

        ' Focus moves to Apply after combo and updown changes, but not while typing in a text box,
        ' so keystrokes are not interrupted.
        If TypeOf mControl Is TextBox Then
        Else
            btnAPPLY.Focus()
        End If
    End Sub

    Private Sub comboGASSOURCE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboGASSOURCE.SelectedIndexChanged
        Changed(comboGASSOURCE, lblGASSOURCENOW)
        ' Choosing EXTERNAL forces MANUAL and locks the mode combo. Setting SelectedItem fires
        ' comboMANAUTO_SelectedIndexChanged, which may mark that combo red too.
        If comboGASSOURCE.SelectedItem = "EXTERNAL" Then
            comboMANAUTO.SelectedItem = "MANUAL"
            comboMANAUTO.Enabled = False

        Else
            comboMANAUTO.Enabled = True
        End If
    End Sub


    Private Sub txtGASVALUE_TextChanged(sender As Object, e As EventArgs) Handles txtGASVALUE.TextChanged
        Changed(txtGASVALUE, lblEXTGASVALUENOW)
    End Sub

    Private Sub comboHOLD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboHOLD.SelectedIndexChanged
        Changed(comboHOLD, lblHOLD)
    End Sub

    Private Sub updownNUMCYCLES_ValueChanged(sender As Object, e As EventArgs) Handles updownNUMCYCLES.ValueChanged
        Changed(updownNUMCYCLES, lblNUMCYCLES)
    End Sub

    Private Sub updownCALINTERVAL_ValueChanged(sender As Object, e As EventArgs) Handles updownCALINTERVAL.ValueChanged
        Changed(updownCALINTERVAL, lblCALINTERVAL)
    End Sub

    Private Sub updownHOUR_ValueChanged(sender As Object, e As EventArgs) Handles updownHOUR.ValueChanged
        Changed(updownHOUR, lblHOUROFDAY)
    End Sub

    Private Sub frmCALIBRATION_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Changed stays inactive until this point, so values loaded before the first show are not
        ' marked as edits.
        GLOBALS.CalFormLoaded = True
    End Sub

    Private Sub ApplyChanges()

        Dim iADVANCEDD As Integer = 0, iCalIntervalHour As Integer = 0, iFinalWrite As Integer = 0, iPostCalHoldCycles As Integer = 0
        Dim boolWRITE, boolRED As Boolean
        Dim bResult As Boolean = True
        Dim myCollection As Collection

        ' Moving focus off the edit control commits a value that is still being typed. DoEvents
        ' lets the resulting change events turn it red before the scan below.
        btnHELP.Focus()
        Application.DoEvents()
        '_____FIND THE MODIFIED VALUES___________________________________________________________________________
        For Each ThisControl As Control In Me.Controls
            ' Only direct children of the form are scanned for red forecolor.
            Dim ThisColor As Color = ThisControl.ForeColor
            If ThisColor = Color.Red Then boolRED = True
        Next

        If boolRED = False Then
            Exit Sub
        End If 'nothing to do

        Spinner(True)
        GLOBALS.SetCursor(Me, Cursors.AppStarting) 'the wait cursor is displayed

        ' The write itself is left to tmrCHECKBUSY_Tick, which waits until the shared comms status
        ' allows it.
        GLOBALS.MyCommsStatus.WritePending = True 'well someone has tried ym man!
        tmrCHECKBUSY.Start() 'which will try and write all the pending values!


    End Sub

    Private Sub btnAPPLY_Click(sender As Object, e As EventArgs) Handles btnAPPLY.Click
        ApplyChanges()
    End Sub


    Private Sub comboMANAUTO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboMANAUTO.SelectedIndexChanged
        Changed(comboMANAUTO, lblMANAUTO)
    End Sub

    ''' <summary>
    ''' After the user confirms, writes value 51 to register 198 while polling is paused. The
    ''' register change is reported in a message box.
    ''' </summary>
    Private Sub btnABORT_Click(sender As Object, e As EventArgs) Handles btnABORT.Click
        Dim iRESPONSE As MsgBoxResult, bWRITE As Boolean

        iRESPONSE = MsgBox("If in 'cal. mode', this will set 'measurement mode'." & vbCr & "If auto. cal. countdown is in progress, this will" & vbCr & "set manual cal. mode." & vbCr & vbCr & "Are you sure you want to do this?", vbQuestion + vbYesNo, "System mode")
        If iRESPONSE = vbYes Then

            btnABORT.Enabled = False : Spinner(True)
            GLOBALS.SetCursor(Me, Cursors.AppStarting) 'the wait cursor is displayed

            ' Both polling timers are stopped whatever the connection type, but only the active
            ' one is restarted below.
            frmMAIN.tmrmodBUSTCP.Stop()
            frmMAIN.tmrmodBUSSERIAL.Stop()
            GLOBALS.DelaymS(500)

            bWRITE = GLOBALS.WriteSingleRegister(198, 51) 'uses cal routine
            'NO Need to reset the registers as it is done automatically!
            If GLOBALS.MyConnectionType = GLOBALS.ConnectionType.TCP Then
                frmMAIN.tmrmodBUSTCP.Start()
            Else
                frmMAIN.tmrmodBUSSERIAL.Start()
            End If


            Spinner(False)
            GLOBALS.SetCursor(Me, Cursors.Default)
            If bWRITE = True Then
                MsgBox("Mode set successfully", vbInformation, "System mode")
            Else
                MsgBox("Error. Mode not set", vbCritical, "System mode")
            End If
            btnABORT.Enabled = True
        End If
    End Sub

    Private Sub btnSTARTCAL_Click(sender As Object, e As EventArgs) Handles btnSTARTCAL.Click

    End Sub

    ''' <summary>
    ''' Settle cycles and cal cycles are compared as raw text, so typing "05" against a label of "5"
    ''' still marks the field red.
    ''' </summary>
    Private Sub txtSETTLECYCLES_TextChanged(sender As Object, e As EventArgs) Handles txtSETTLECYCLES.TextChanged
        Changed(txtSETTLECYCLES, lblSETTLECYCLES)
    End Sub

    Private Sub txtCALCYCLES_TextChanged(sender As Object, e As EventArgs) Handles txtCALCYCLES.TextChanged
        Changed(txtCALCYCLES, lblCALCYCLES)
    End Sub
End Class
