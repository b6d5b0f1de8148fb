Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPARAMETERS
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label16 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label2 As Label
    Friend WithEvents btnCLOSE As Button
    Friend WithEvents Label39 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents btnHELP As Button
    Friend WithEvents lblTEMPUNIT As Label
    Friend WithEvents lblDPCALCMETHOD As Label
    Friend WithEvents lblDPCALCPRSOURCE As Label
    Friend WithEvents lblFIXEDPRESSURE As Label
    Friend WithEvents lblPRESSUREUNIT As Label
    Friend WithEvents lblUSERGAS3CORR As Label
    Friend WithEvents lblEXTPRESSUREMIN As Label
    Friend WithEvents lblUSERGAS1MOLWEIGHT As Label
    Friend WithEvents comboTEMPUNIT As ComboBox
    Friend WithEvents txtEXTPRESSMAX As TextBox
    Friend WithEvents txtFIXEDPRESSURE As TextBox
    Friend WithEvents txtEXTPRESSMIN As TextBox
    Friend WithEvents txtUSERGAS1CORR As TextBox
    Friend WithEvents txtUSERGAS2CORR As TextBox
    Friend WithEvents btnAPPLY As Button
    Friend WithEvents tmrCHECKBUSY As Timer
    Friend WithEvents comboPRESSUREUNIT As ComboBox
    Friend WithEvents txtUSERGAS3CORR As TextBox
    Friend WithEvents txtUSERGAS1MOLWEIGHT As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents lblDAY As Label
    Friend WithEvents lblHOUR As Label
    Friend WithEvents lblMONTH As Label
    Friend WithEvents lblYEAR As Label
    Friend WithEvents adjDAY As NumericUpDown
    Friend WithEvents adjYEAR As NumericUpDown
    Friend WithEvents Label25 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents lblWHOLEDATE As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents lblMINS As Label
    Friend WithEvents adjMINS As NumericUpDown
    Friend WithEvents adjHOURS As NumericUpDown
    Friend WithEvents lblWHOLETIME As Label
    Friend WithEvents comboMONTH As ComboBox
    Friend WithEvents picSPINNER As PictureBox
    Friend WithEvents lblAPPLYCHANGES As Label
    Friend WithEvents btnMONITOR As Button
    Friend WithEvents btnCALIBRATION As Button
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents btnSETDEFAULTS As Button
    Friend WithEvents Label29 As Label
    Friend WithEvents lblGASTYPE As Label
    Friend WithEvents comboDPCALC As ComboBox
    Friend WithEvents Label33 As Label
    Friend WithEvents lblEXTPRESSUREMAX As Label
    Friend WithEvents comboGASTYPE As ComboBox
    Friend WithEvents Label36 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents comboDPPRESSURESOURCE As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents lblUSERGAS1CORR As Label
    Friend WithEvents lblUSERGAS2CORR As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents lblUSERGAS2MOLWEIGHT As Label
    Friend WithEvents txtUSERGAS2MOLWEIGHT As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents lblUSERGAS3MOLWEIGHT As Label
    Friend WithEvents txtUSERGAS3MOLWEIGHT As TextBox
    Friend WithEvents btnSENSOR As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents comboAL1PARAM As ComboBox
    Friend WithEvents chkAL1LATCH As CheckBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents chkAL4LATCH As CheckBox
    Friend WithEvents chkAL4LATCHED As CheckBox
    Friend WithEvents lblAL1LOSP As Label
    Friend WithEvents lblAL1HISP As Label
    Friend WithEvents lblAL2LOSP As Label
    Friend WithEvents lblAL2HISP As Label
    Friend WithEvents lblALARM3 As Label
    Friend WithEvents lblAL3LOSP As Label
    Friend WithEvents lblAL3HISP As Label
    Friend WithEvents lblALARM2 As Label
    Friend WithEvents lblALARM1 As Label
    Friend WithEvents txtAL1LOSP As TextBox
    Friend WithEvents txtAL2LOSP As TextBox
    Friend WithEvents txtAL2HISP As TextBox
    Friend WithEvents txtAL3LOSP As TextBox
    Friend WithEvents txtAL3HISP As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents comboAL2PARAM As ComboBox
    Friend WithEvents chkAL2LATCH As CheckBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents comboAL3PARAM As ComboBox
    Friend WithEvents chkAL3LATCH As CheckBox
    Friend WithEvents txtAL1HISP As TextBox
    Friend WithEvents Label53 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents lblOP1PARAM As Label
    Friend WithEvents comboOP1PARAM As ComboBox
    Friend WithEvents lblOP1TYPE As Label
    Friend WithEvents comboOP1TYPE As ComboBox
    Friend WithEvents lblOP1ZERO As Label
    Friend WithEvents lblOP1SPAN As Label
    Friend WithEvents lblOP2PARAM As Label
    Friend WithEvents lblOP2TYPE As Label
    Friend WithEvents lblOP2ZERO As Label
    Friend WithEvents lblOP2SPAN As Label
    Friend WithEvents txtOP1ZERO As TextBox
    Friend WithEvents txtOP1SPAN As TextBox
    Friend WithEvents comboOP2PARAM As ComboBox
    Friend WithEvents comboOP2TYPE As ComboBox
    Friend WithEvents txtOP2ZERO As TextBox
    Friend WithEvents txtOP2SPAN As TextBox
    Friend WithEvents mnuFAULTSUSERINPUT As MenuStrip
    Friend WithEvents mnuFAULTSUSER As ToolStripMenuItem
    Friend WithEvents mnuOVENTEMP As ToolStripMenuItem
    Friend WithEvents mnuENCTEMP As ToolStripMenuItem
    Friend WithEvents mnuMFC As ToolStripMenuItem
    Friend WithEvents mnuCELLPRESS As ToolStripMenuItem
    Friend WithEvents mnuEXTPRESS As ToolStripMenuItem
    Friend WithEvents mnuDRIFT As ToolStripMenuItem
    Friend WithEvents mnuBEATF As ToolStripMenuItem
    Friend WithEvents mnuPPMV As ToolStripMenuItem
    Friend WithEvents mnuOVENTEMPSENSOR As ToolStripMenuItem
    Friend WithEvents mnuOP1 As ToolStripMenuItem
    Friend WithEvents mnuOP2 As ToolStripMenuItem
    Friend WithEvents mnuOSCPCB As ToolStripMenuItem
    Friend WithEvents mnuETHERNET As ToolStripMenuItem
    Friend WithEvents mnuDESSICANT As ToolStripMenuItem
    Friend WithEvents mnuMOISTGEN As ToolStripMenuItem
    Friend WithEvents Label45 As Label
    Friend WithEvents btnCOPY As Button
    Friend WithEvents btnmodBUS As Button
    Friend WithEvents Label46 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents lblSMOOTHVALUE As Label
    Friend WithEvents comboSMOOTH As ComboBox
    Friend WithEvents Label47 As Label
    Friend WithEvents mnuFAULTSNOW As MenuStrip
    Friend WithEvents mnuAL4FAULTSNOW As ToolStripMenuItem
    Friend WithEvents mnuOVENTEMPNOW As ToolStripMenuItem
    Friend WithEvents mnuENCTEMPNOW As ToolStripMenuItem
    Friend WithEvents mnuMFCNOW As ToolStripMenuItem
    Friend WithEvents mnuCELLPRNOW As ToolStripMenuItem
    Friend WithEvents mnuEXTPRNOW As ToolStripMenuItem
    Friend WithEvents mnuDRIFTNOW As ToolStripMenuItem
    Friend WithEvents mnuBEATFNOW As ToolStripMenuItem
    Friend WithEvents mnuPPMVNOW As ToolStripMenuItem
    Friend WithEvents mnuOVENTSENSORNOW As ToolStripMenuItem
    Friend WithEvents mnuOP1NOW As ToolStripMenuItem
    Friend WithEvents mnuOP2NOW As ToolStripMenuItem
    Friend WithEvents mnuOSCNOW As ToolStripMenuItem
    Friend WithEvents mnuETHERNETNOW As ToolStripMenuItem
    Friend WithEvents mnuDESSICANTNOW As ToolStripMenuItem
    Friend WithEvents mnuMOISTGENNOW As ToolStripMenuItem
    Friend WithEvents btnCALHISTORY As Button
End Class
