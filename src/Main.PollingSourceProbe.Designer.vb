Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbl900 As System.Windows.Forms.Label
    Friend WithEvents txtDiskCacheDrive As System.Windows.Forms.TextBox
    Friend WithEvents lbl901 As System.Windows.Forms.Label
    Friend WithEvents tlp28 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmbDiskCacheSize As System.Windows.Forms.ComboBox
    Friend WithEvents lbl902 As System.Windows.Forms.Label
    Friend WithEvents lbl905 As System.Windows.Forms.Label
    Friend WithEvents cmbDiskCache As System.Windows.Forms.ComboBox
    Friend WithEvents tbPollingSourceProbe As System.Windows.Forms.TabPage
    Friend WithEvents tlp29 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbl903 As System.Windows.Forms.Label
    Friend WithEvents txtProbeName As System.Windows.Forms.TextBox
    Friend WithEvents lbl904 As System.Windows.Forms.Label
    Friend WithEvents txtProbeLocation As System.Windows.Forms.TextBox
    Friend WithEvents cmbPollingSourceProbeDestination As System.Windows.Forms.ComboBox
    Friend WithEvents chk903 As System.Windows.Forms.CheckBox
    Friend WithEvents chk902 As System.Windows.Forms.CheckBox
    Friend WithEvents chk901 As System.Windows.Forms.CheckBox
    Friend WithEvents chk1202 As System.Windows.Forms.CheckBox
    Friend WithEvents chk1203 As System.Windows.Forms.CheckBox
    Friend WithEvents chk1204 As System.Windows.Forms.CheckBox
    Friend WithEvents chk1205 As System.Windows.Forms.CheckBox
    Friend WithEvents chk1201 As System.Windows.Forms.CheckBox
    Friend WithEvents chk502 As System.Windows.Forms.CheckBox
    Friend WithEvents chk503 As System.Windows.Forms.CheckBox
    Friend WithEvents chk701 As System.Windows.Forms.CheckBox
    Friend WithEvents chk702 As System.Windows.Forms.CheckBox
    Friend WithEvents chk703 As System.Windows.Forms.CheckBox
    Friend WithEvents chk704 As System.Windows.Forms.CheckBox
    Friend WithEvents chk705 As System.Windows.Forms.CheckBox
    Friend WithEvents chk706 As System.Windows.Forms.CheckBox

End Class
