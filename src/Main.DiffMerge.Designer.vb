Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents cboIgnoreKeysPolicy As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents cboSyncActionsDirection As System.Windows.Forms.ComboBox
    Friend WithEvents tabCustomActions As System.Windows.Forms.TabPage
    Friend WithEvents tlpCustomActions As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtdiffmergesecondary As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtdiffmergeprimary As System.Windows.Forms.TextBox
    Friend WithEvents txtdiffmergethirdfile As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtBaseFile As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtDiffMerge3rdFile As TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtDiffMerge2ndFile As TextBox
    Friend WithEvents txtDiffMerge1stFile As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txtDiffMergeBaseFile As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents tabDiffMerge As System.Windows.Forms.TabPage
    Friend WithEvents tlpDiffMerge As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label7 As Label
    Friend WithEvents txtDiffMergeTool As TextBox
    Friend WithEvents txtDiffMergeArguments As TextBox
End Class
