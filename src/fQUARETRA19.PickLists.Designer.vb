Partial Class fQUARETRA19
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbBT As System.Windows.Forms.ListBox
    Friend WithEvents cmbSO As System.Windows.Forms.ListBox
    Friend WithEvents cmbNS As System.Windows.Forms.ListBox
    Friend WithEvents cmbIT As System.Windows.Forms.ListBox
    Friend WithEvents cmbPos As System.Windows.Forms.ListBox
    Friend WithEvents cmbUBIUN As System.Windows.Forms.ListBox
    Friend WithEvents cmbUBIU As System.Windows.Forms.ListBox
    Friend WithEvents cmbFI As System.Windows.Forms.ListBox
    Friend WithEvents cmbFirmTP32 As System.Windows.Forms.ListBox
    Friend WithEvents cmbINTP32 As System.Windows.Forms.ListBox
    Friend WithEvents cmbBTTP32 As System.Windows.Forms.ListBox
    Friend WithEvents cmbSOTP32 As System.Windows.Forms.ListBox
    Friend WithEvents cmbNSTP32 As System.Windows.Forms.ListBox
    Friend WithEvents cmbITTP32 As System.Windows.Forms.ListBox
    Friend WithEvents cmbFITP34 As System.Windows.Forms.ListBox
    Friend WithEvents cmbFirmTP29 As System.Windows.Forms.ListBox
    Friend WithEvents cmbINTP29 As System.Windows.Forms.ListBox
    Friend WithEvents cmbBTTP29 As System.Windows.Forms.ListBox
    Friend WithEvents cmbSOTP29 As System.Windows.Forms.ListBox
    Friend WithEvents cmbNSTP29 As System.Windows.Forms.ListBox
    Friend WithEvents cmbITTP29 As System.Windows.Forms.ListBox
    Friend WithEvents cmbFITP31 As System.Windows.Forms.ListBox
    Friend WithEvents cmbRTP33 As System.Windows.Forms.ListBox
    Friend WithEvents cmbDTP33 As System.Windows.Forms.ListBox
    Friend WithEvents cmbETP33 As System.Windows.Forms.ListBox
    Friend WithEvents cmbRTP30 As System.Windows.Forms.ListBox
    Friend WithEvents cmbDTP30 As System.Windows.Forms.ListBox
    Friend WithEvents cmbETP30 As System.Windows.Forms.ListBox
    Friend WithEvents butClearBPic As System.Windows.Forms.Button
    Friend WithEvents butClearMCPic As System.Windows.Forms.Button
    Friend WithEvents butClearLCPic As System.Windows.Forms.Button
    Friend WithEvents tB_Village As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tMC_Village As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tLC_Village As System.Windows.Forms.TextBox
End Class
