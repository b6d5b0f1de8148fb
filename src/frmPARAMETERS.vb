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

#End Region ' GLOBAL DECLARATIONS

End Class
