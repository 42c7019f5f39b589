Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxPaymentOptions As System.Windows.Forms.TextBox
    Friend WithEvents LabelPM2 As System.Windows.Forms.Label
    Friend WithEvents LabelPO1 As System.Windows.Forms.Label
    Friend WithEvents tabPagePayment As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxID As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCurrency As System.Windows.Forms.TextBox
    Friend WithEvents LabelID As System.Windows.Forms.Label
    Friend WithEvents LabelCurrency As System.Windows.Forms.Label
    Friend WithEvents tabPageLocalisation As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxPaymentMessage As System.Windows.Forms.TextBox
    Friend WithEvents LabelPM As System.Windows.Forms.Label
    Friend WithEvents TextBoxDefaultSalesIDText As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxThanks As System.Windows.Forms.TextBox
    Friend WithEvents LabelSI1 As System.Windows.Forms.Label
    Friend WithEvents LabelT As System.Windows.Forms.Label
    Friend WithEvents TextBoxTerms As System.Windows.Forms.TextBox
    Friend WithEvents LabelT2 As System.Windows.Forms.Label
    Friend WithEvents tabPageSales As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxFrom_Customers As System.Windows.Forms.TextBox
    Friend WithEvents LabelFrom_CUS As System.Windows.Forms.Label
    Friend WithEvents TextBoxFrom_System As System.Windows.Forms.TextBox
    Friend WithEvents tabPageCommunication As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxServerAddress As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSA2 As System.Windows.Forms.TextBox
    Friend WithEvents tableLayoutPanelPrimaryControls As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tableLayoutPanelSecondaryControls As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelSA As System.Windows.Forms.Label
    Friend WithEvents tableLayoutPanelEditExtend As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tableLayoutPanelEditEnhance As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tableLayoutPanelDetailView As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tableLayoutPanelListView As System.Windows.Forms.TableLayoutPanel
End Class
