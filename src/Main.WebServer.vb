' Declares the control fields of the web server settings form: text boxes, a certificate combo
' box, browse buttons, panels and a tab control with its pages. Each is Friend WithEvents, so any
' Handles clause in the Main class can bind to its events.
Imports System.Configuration
Imports System.Security.Cryptography
Imports CloudProvider
Imports Common
Imports SolutionCommon

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtWebServerCORS As System.Windows.Forms.TextBox
    Friend WithEvents txtWebServerSMTPPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnWebServerControllerBrowse As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Declaring a TabPage field does not put that page in this tab control. A page shows only once
    ''' it is added to the control's TabPages collection.
    ''' </summary>
    Friend WithEvents tabSectionWebCustomer As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace this combo box, not only
    ''' the form itself.
    ''' </summary>
    Friend WithEvents cbWebServerSSLCertificate As System.Windows.Forms.ComboBox
    Friend WithEvents txtWebServerHealthCheckDirectory As System.Windows.Forms.TextBox
    Friend WithEvents txtWebServerProduct As System.Windows.Forms.TextBox
    Friend WithEvents txtWebServerCustomerWebSitesDirectory As System.Windows.Forms.TextBox
End Class
