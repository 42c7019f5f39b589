' Declares, as Friend WithEvents fields of the Main form, the tab pages, layout panels, combo
' boxes and labels for the environment version and build, the read-only list, and the location,
' system, site, business unit and time zone details. Because each field is WithEvents, any Handles
' clause in the class binds to whichever control the field holds, and assigning a new control to
' the field moves those handlers to it. Friend access lets other code in the same assembly read or
' replace these controls.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    Friend WithEvents TabPageServices As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cboEnvVersion As System.Windows.Forms.ComboBox
    Friend WithEvents cboEnvBuild As System.Windows.Forms.ComboBox
    Friend WithEvents lblTimeZoneOffset As System.Windows.Forms.Label
    Friend WithEvents lblTimeZone As System.Windows.Forms.Label
    Friend WithEvents lblBusinessUnit As System.Windows.Forms.Label
    Friend WithEvents lblSiteName As System.Windows.Forms.Label
    Friend WithEvents lblSystemID As System.Windows.Forms.Label
    Friend WithEvents lblLocationId As System.Windows.Forms.Label
    Friend WithEvents lblReadOnlyList As System.Windows.Forms.Label
    Friend WithEvents cboReadOnlyList As System.Windows.Forms.ComboBox
    Friend WithEvents TabPageBUSettings As System.Windows.Forms.TabPage
    Friend WithEvents TabPageTimeZone As System.Windows.Forms.TabPage
    ''' <summary>
    ''' lblTimeZoneOffset1 and the other suffixed labels below are fields distinct from their
    ''' unsuffixed namesakes above. Names must stay unique because all parts of a partial class
    ''' share one set of members.
    ''' </summary>
    Friend WithEvents lblTimeZoneOffset1 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentTimeZoneOffset As System.Windows.Forms.Label
    Friend WithEvents lblTimeZone1 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentTimeZone As System.Windows.Forms.Label
    Friend WithEvents lblBusinessUnit1 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentBusinessUnit As System.Windows.Forms.Label
    Friend WithEvents lblSiteName1 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentSiteName As System.Windows.Forms.Label
    Friend WithEvents lblSystemID1 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentSystemID As System.Windows.Forms.Label
#End Region

End Class
