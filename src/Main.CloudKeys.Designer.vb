Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblAPI As System.Windows.Forms.Label
    Friend WithEvents lblKeyCL As System.Windows.Forms.Label
    Friend WithEvents lblKeyP2P As System.Windows.Forms.Label
    Friend WithEvents lblMMI As System.Windows.Forms.Label
    Friend WithEvents lblKeyBO As System.Windows.Forms.Label
    Friend WithEvents lblKeyRTR As System.Windows.Forms.Label
    Friend WithEvents lblDuration As System.Windows.Forms.Label
    Friend WithEvents lblPeers As System.Windows.Forms.Label
    Friend WithEvents lblBestView As System.Windows.Forms.Label
    Friend WithEvents lblCL As System.Windows.Forms.Label
    Friend WithEvents tabCloud As System.Windows.Forms.TabPage
    Friend WithEvents tabRTR As System.Windows.Forms.TabPage
    Friend WithEvents lblSecuRPC As System.Windows.Forms.Label
    Friend WithEvents tabP2P As System.Windows.Forms.TabPage
    Friend WithEvents tlpCL As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblSecret As System.Windows.Forms.Label
    Friend WithEvents tbSecret As System.Windows.Forms.TextBox
    Friend WithEvents tlpRTR As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tbSecretRTR As System.Windows.Forms.TextBox
    Friend WithEvents lblSecretRTR As System.Windows.Forms.Label
    Friend WithEvents tbAPI As System.Windows.Forms.TextBox
    Friend WithEvents tbKeyCL As System.Windows.Forms.TextBox
    Friend WithEvents lblKeyV2 As System.Windows.Forms.Label
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents tbKeyRTR As System.Windows.Forms.TextBox
    Friend WithEvents lblSecretV2 As System.Windows.Forms.Label
    Friend WithEvents lblSecretMMI As System.Windows.Forms.Label
    Friend WithEvents tbKeyV2 As System.Windows.Forms.TextBox
End Class
