Partial Class frmStart
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    Friend WithEvents txtFONTSPEED_FONTSIZE As System.Windows.Forms.TextBox
    Friend WithEvents txtFONTSPEED_POS_X As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents txtFONTSPEED_POS_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txtFONTSPEED_SCALE As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents txtFONTSPEED_FONTNAME As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Group_FONTRPM As System.Windows.Forms.GroupBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents txtFONTRPM_FONTCOLOR As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txtFONTRPM_FONTSIZE As System.Windows.Forms.TextBox
    Friend WithEvents txtFONTRPM_POS_X As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txtFONTRPM_POS_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txtFONTRPM_SCALE As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txtFONTRPM_FONTNAME As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents txtFONTRPM_FONTSHIFTCOLOR As System.Windows.Forms.TextBox
    Friend WithEvents Group_FONTGEAR As System.Windows.Forms.GroupBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents txtFONTGEAR_FONTCOLOR As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents txtFONTGEAR_FONTSIZE As System.Windows.Forms.TextBox
    Friend WithEvents txtFONTGEAR_POS_X As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents txtFONTGEAR_POS_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents txtFONTGEAR_SCALE As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents txtFONTGEAR_FONTNAME As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Group_FONTFUEL As System.Windows.Forms.GroupBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents txtFONTFUEL_FONTCOLOR As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents txtFONTFUEL_FONTSIZE As System.Windows.Forms.TextBox
    Friend WithEvents txtFONTFUEL_POS_X As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents txtFONTFUEL_POS_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents txtFONTFUEL_SCALE As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents txtFONTFUEL_FONTNAME As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Group_POSITION As System.Windows.Forms.GroupBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents txtFONTPOSITION_FONTCOLOR As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents txtFONTPOSITION_FONTSIZE As System.Windows.Forms.TextBox
    Friend WithEvents txtFONTPOSITION_POS_X As System.Windows.Forms.TextBox
#End Region
End Class
