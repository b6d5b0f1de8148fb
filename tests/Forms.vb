''' <summary>The program's default form instances, as its own code names them (frmCONNECT, frmMAIN ...).</summary>
Public Module Forms
    Public ReadOnly Property Console As frmCONNECT
        Get
            ' Reads the My.Forms default instance. Visual Basic creates a new form here when the
            ' instance is Nothing or disposed, so Reset relies on this getter.
            Return QMA.My.MyProject.Forms.frmCONNECT
        End Get
    End Property
    Public ReadOnly Property Main As frmMAIN
        Get
            Return QMA.My.MyProject.Forms.frmMAIN
        End Get
    End Property
    Public ReadOnly Property Sensors As frmSENSORS
        Get
            Return QMA.My.MyProject.Forms.frmSENSORS
        End Get
    End Property
    Public ReadOnly Property Parameters As frmPARAMETERS
        Get
            Return QMA.My.MyProject.Forms.frmPARAMETERS
        End Get
    End Property
    Public ReadOnly Property Calibration As frmCALIBRATION
        Get
            Return QMA.My.MyProject.Forms.frmCALIBRATION
        End Get
    End Property
    Public ReadOnly Property CalHistory As frmCALHISTORY
        Get
            Return QMA.My.MyProject.Forms.frmCALHISTORY
        End Get
    End Property
    Public ReadOnly Property Monitor As frmMONITOR
        Get
            Return QMA.My.MyProject.Forms.frmMONITOR
        End Get
    End Property
    Public ReadOnly Property Logging As frmLOGGING
        Get
            Return QMA.My.MyProject.Forms.frmLOGGING
        End Get
    End Property
    Public ReadOnly Property About As frmABOUT
        Get
            Return QMA.My.MyProject.Forms.frmABOUT
        End Get
    End Property
    Public ReadOnly Property Errors As frmERRORS
        Get
            Return QMA.My.MyProject.Forms.frmERRORS
        End Get
    End Property
    Public ReadOnly Property ChartOptions As frmCHARTOPTIONS
        Get
            Return QMA.My.MyProject.Forms.frmCHARTOPTIONS
        End Get
    End Property
    Public ReadOnly Property Password As frmPASSWORD
        Get
            Return QMA.My.MyProject.Forms.frmPASSWORD
        End Get
    End Property

    ''' <summary>Drops the secondary windows, so the next test gets them new, as a fresh start does.</summary>
    Public Sub Reset()
        With QMA.My.MyProject.Forms
            ' Assigning Nothing to a My.Forms default instance disposes that form. The next read
            ' of the property builds a new one and runs its Load again.
            .frmPARAMETERS = Nothing : .frmCALIBRATION = Nothing : .frmCALHISTORY = Nothing : .frmMONITOR = Nothing
            ' frmCONNECT, frmMAIN and frmPASSWORD are not dropped, so the console and main window
            ' outlive each test and App.BackToConsole can return to them.
            .frmSENSORS = Nothing : .frmLOGGING = Nothing : .frmABOUT = Nothing : .frmERRORS = Nothing : .frmCHARTOPTIONS = Nothing
        End With
        ' The program's own Loaded flags are cleared together with the forms, so they agree with
        ' the new, not-yet-loaded instances.
        CalFormLoaded = False : ParamFormLoaded = False : SensorFormLoaded = False : CalHistoryFormLoaded = False
    End Sub
End Module
