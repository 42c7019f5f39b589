Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbProjectTitle As System.Windows.Forms.TextBox
    Friend WithEvents tpProject As System.Windows.Forms.TabPage
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents tpPortal As System.Windows.Forms.TabPage
    Friend WithEvents tbPortalSupportCert As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents tbPortalTitle As System.Windows.Forms.TextBox
    Friend WithEvents tpSharePoint As System.Windows.Forms.TabPage
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents tbPortalAdminCert As System.Windows.Forms.TextBox
    Friend WithEvents tbProjectName As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents tbAppPassword As System.Windows.Forms.TextBox
    Friend WithEvents tpDevPortal As System.Windows.Forms.TabPage
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents tbDevPortalAPIEndpoint As System.Windows.Forms.TextBox
    Friend WithEvents tbPortalTenantName As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents tbMasterDatabaseCatalog As System.Windows.Forms.TextBox
    Friend WithEvents tpDatabase As System.Windows.Forms.TabPage
    Friend WithEvents tbMasterDatabaseServer As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbMasterDatabaseUser As System.Windows.Forms.TextBox
    Friend WithEvents tbMasterDatabasePassword As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
End Class
