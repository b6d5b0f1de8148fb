''' <summary>The program's default form instances, as its own code names them (frmCONNECT, frmMAIN ...).</summary>
Public Module Forms
    Public ReadOnly Property Console As frmCONNECT
        Get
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
End Module
