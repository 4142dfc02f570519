Partial Class frmStudentform
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LStatus As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Student As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bydiscountlist As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByStrengthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByCommunityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByTransportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByContactToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByGenerallistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByTCHSCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_ByAdmission As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_AdmissionFeesreceipt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByStudentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BySerialNoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByRegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents newadmissioninfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_AdmissionStrength As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BY_SSLC_Custom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByStudentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BySettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConductCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttendanceCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByBonofideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeeswiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_AbsentiesDe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_TCIssued As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTN_Newadmission As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClasswiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassMarkListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentMarkListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByCoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByCommunitylistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Classmarklistwithgrade As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTNGradeList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BTNCommunityBG As System.Windows.Forms.ToolStripMenuItem

End Class
