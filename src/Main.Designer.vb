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

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Creates the wizard's controls and places them on its pages.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New Timer(Me.components)
        Me.TabControl1 = New TabControl()
        Me.Panel1 = New Panel()
        Me.Panel2 = New Panel()
        Me.Panel3 = New Panel()
        Me.Panel5 = New Panel()
        Me.bBack = New Button()
        Me.bNext = New Button()
        Me.bCancel = New Button()
        Me.TabPage1 = New TabPage()
        Me.TableLayoutPanel1 = New TableLayoutPanel()
        Me.Label1 = New Label()
        Me.Label2 = New Label()
        Me.CLOUD_PROVIDER = New ComboBox()
        Me.textCLOUD_BUCKET = New Label()
        Me.CLOUD_BUCKET = New TextBox()
        Me.TabPage2 = New TabPage()
        Me.TableLayoutPanel10 = New TableLayoutPanel()
        Me.Label68 = New Label()
        Me.Label67 = New Label()
        Me.Label66 = New Label()
        Me.Label65 = New Label()
        Me.Label64 = New Label()
        Me.Label63 = New Label()
        Me.Label62 = New Label()
        Me.Label61 = New Label()
        Me.Label60 = New Label()
        Me.Label59 = New Label()
        Me.Label55 = New Label()
        Me.Label54 = New Label()
        Me.Label53 = New Label()
        Me.Label52 = New Label()
        Me.Label51 = New Label()
        Me.Label50 = New Label()
        Me.Label49 = New Label()
        Me.Label39 = New Label()
        Me.Label3 = New Label()
        Me.TabPage3 = New TabPage()
        Me.TableLayoutPanel3 = New TableLayoutPanel()
        Me.Label4 = New Label()
        Me.CLOUD_AMAZON_S3_ID = New TextBox()
        Me.CLOUD_AMAZON_S3_KEY = New TextBox()
        Me.Label87 = New Label()
        Me.CLOUD_AMAZON_S3_REGION = New ComboBox()
        Me.CLOUD_AMAZON_S3_ENDPOINT = New ComboBox()
        Me.CLOUD_AMAZON_S3_REDUCED = New CheckBox()
        Me.TabPage4 = New TabPage()
        Me.TableLayoutPanel4 = New TableLayoutPanel()
        Me.Label8 = New Label()
        Me.CLOUD_RACKSPACE_USERNAME = New TextBox()
        Me.CLOUD_RACKSPACE_API_KEY = New TextBox()
        Me.TabPage5 = New TabPage()
        Me.TableLayoutPanel5 = New TableLayoutPanel()
        Me.Label10 = New Label()
        Me.CLOUD_EMC_ATMOS_FULL_TOKEN_ID = New TextBox()
        Me.CLOUD_EMC_ATMOS_SHARED_SECRET = New TextBox()
        Me.Label95 = New Label()
        Me.CLOUD_EMC_ATMOS_ENDPOINT = New ComboBox()
        Me.CLOUD_EMC_ATMOS_PORT = New ComboBox()
        Me.TabPage6 = New TabPage()
        Me.TableLayoutPanel6 = New TableLayoutPanel()
        Me.Label11 = New Label()
        Me.CLOUD_NIRVANIX_APP_NAME = New TextBox()
        Me.Label13 = New Label()
        Me.CLOUD_NIRVANIX_APP_KEY = New TextBox()
        Me.Label14 = New Label()
        Me.CLOUD_NIRVANIX_USERNAME = New TextBox()
        Me.CLOUD_NIRVANIX_PASSWORD = New TextBox()
        Me.TabPage7 = New TabPage()
        Me.TableLayoutPanel7 = New TableLayoutPanel()
        Me.Label16 = New Label()
        Me.CLOUD_MICROSOFT_AZURE_ACCOUNT = New TextBox()
        Me.CLOUD_MICROSOFT_AZURE_ACCESS_KEY = New TextBox()
        Me.TabPage8 = New TabPage()
        Me.Label17 = New Label()
        Me.TextBox1 = New TextBox()
        Me.Label18 = New Label()
        Me.Label19 = New Label()
        Me.TabPage9 = New TabPage()
        Me.TextBox2 = New TextBox()
        Me.Label20 = New Label()
        Me.TextBox3 = New TextBox()
        Me.TabPage10 = New TabPage()
        Me.TextBox4 = New TextBox()
        Me.TextBox5 = New TextBox()
        Me.Label23 = New Label()
        Me.Label24 = New Label()
        Me.TextBox6 = New TextBox()
        Me.TabPage11 = New TabPage()
        Me.Label25 = New Label()
        Me.TextBox7 = New TextBox()
        Me.TextBox8 = New TextBox()
        Me.Label26 = New Label()
        Me.Label27 = New Label()
        Me.TextBox9 = New TextBox()
        Me.TabPage12 = New TabPage()
        Me.TextBox10 = New TextBox()
        Me.Label28 = New Label()
        Me.Label29 = New Label()
        Me.TextBox11 = New TextBox()
        Me.TextBox12 = New TextBox()
        Me.Label30 = New Label()
        Me.Label31 = New Label()
        Me.TextBox13 = New TextBox()
        Me.TabPage13 = New TabPage()
        Me.Label32 = New Label()
        Me.TextBox14 = New TextBox()
        Me.TabPage14 = New TabPage()
        Me.TabPage15 = New TabPage()
        Me.TableLayoutPanel2 = New TableLayoutPanel()
        Me.Label48 = New Label()
        Me.TextBox15 = New TextBox()
        Me.TextBox16 = New TextBox()
        Me.TabPage16 = New TabPage()
        Me.TableLayoutPanel8 = New TableLayoutPanel()
        Me.Label47 = New Label()
        Me.OPTIMISE = New ComboBox()
        Me.LATENCY = New ComboBox()
        Me.Label34 = New Label()
        Me.DOWNLOAD = New Label()
        Me.Label35 = New Label()
        Me.UPLOAD = New Label()
        Me.CONNECTIVITY = New Label()
        Me.Label15 = New Label()
        Me.STORAGE_IMAGE = New ComboBox()
        Me.bTest = New Button()
        Me.TEST_SIZE = New ComboBox()
        Me.bRecalculate = New Button()
        Me.ProgressBar = New ProgressBar()
        Me.ProgressText = New Label()
        Me.TabPage17 = New TabPage()
        Me.TableLayoutPanel9 = New TableLayoutPanel()
        Me.Label37 = New Label()
        Me.TextBox17 = New TextBox()
        Me.Label38 = New Label()
        Me.TextBox18 = New TextBox()
        Me.Label74 = New Label()
        Me.TextBox19 = New TextBox()
        Me.TextBox20 = New TextBox()
        Me.TabPage18 = New TabPage()
        Me.TabPage19 = New TabPage()
        Me.TableLayoutPanel11 = New TableLayoutPanel()
        Me.Label72 = New Label()
        Me.CLOUD_PROXY = New TextBox()
        Me.Label70 = New Label()
        Me.CLOUD_PROXY_USERNAME = New TextBox()
        Me.Label75 = New Label()
        Me.CLOUD_PROXY_PASSWORD = New TextBox()
        Me.Label69 = New Label()
        Me.CLOUD_PROXY_DOMAIN = New TextBox()
        Me.TabPage20 = New TabPage()
        Me.TableLayoutPanel12 = New TableLayoutPanel()
        Me.Label76 = New Label()
        Me.CLOUD_WINDOWS_SHARE = New TextBox()
        Me.TabPage21 = New TabPage()
        Me.TableLayoutPanel13 = New TableLayoutPanel()
        Me.Label80 = New Label()
        Me.CLOUD_WEBDAV_URL = New TextBox()
        Me.Label79 = New Label()
        Me.CLOUD_WEBDAV_USERNAME = New TextBox()
        Me.Label78 = New Label()
        Me.CLOUD_WEBDAV_PASSWORD = New TextBox()
        Me.Label77 = New Label()
        Me.CLOUD_WEBDAV_DOMAIN = New TextBox()
        Me.TabPage22 = New TabPage()
        Me.TableLayoutPanel14 = New TableLayoutPanel()
        Me.Label81 = New Label()
        Me.CLOUD_FTP_URL = New TextBox()
        Me.Label84 = New Label()
        Me.CLOUD_FTP_USERNAME = New TextBox()
        Me.CLOUD_FTP_PASSWORD = New TextBox()
        Me.CLOUD_FTP_PASSIVE = New CheckBox()
        Me.TabPage23 = New TabPage()
        Me.TableLayoutPanel15 = New TableLayoutPanel()
        Me.Label88 = New Label()
        Me.CLOUD_CLOUDDRIVE_USERNAME = New TextBox()
        Me.Label86 = New Label()
        Me.CLOUD_CLOUDDRIVE_PASSWORD = New TextBox()
        Me.TabPage24 = New TabPage()
        Me.TableLayoutPanel16 = New TableLayoutPanel()
        Me.Label36 = New Label()
        Me.STORAGE_PROVIDER = New ComboBox()
        Me.STORAGE_CLUSTER_SIZE = New ComboBox()
        Me.Label82 = New Label()
        Me.STORAGE_ENCRYPTION = New TextBox()
        Me.STORAGE_COMPRESSION = New CheckBox()
        Me.Upload0 = New CheckBox()
        Me.Upload1 = New CheckBox()
        Me.Upload2 = New CheckBox()
        Me.Upload3 = New CheckBox()
        Me.Upload4 = New CheckBox()
        Me.Upload5 = New CheckBox()
        Me.Upload6 = New CheckBox()
        Me.Upload7 = New CheckBox()
        Me.Upload8 = New CheckBox()
        Me.Upload9 = New CheckBox()
        Me.Upload10 = New CheckBox()
        Me.Upload11 = New CheckBox()
        Me.Upload12 = New CheckBox()
        Me.Upload13 = New CheckBox()
        Me.Upload14 = New CheckBox()
        Me.Upload15 = New CheckBox()
        Me.Upload16 = New CheckBox()
        Me.Upload17 = New CheckBox()
        Me.Upload18 = New CheckBox()
        Me.Upload19 = New CheckBox()
        Me.Upload20 = New CheckBox()
        Me.Upload21 = New CheckBox()
        Me.Upload22 = New CheckBox()
        Me.Upload23 = New CheckBox()
        Me.TabPage25 = New TabPage()
        Me.TableLayoutPanel17 = New TableLayoutPanel()
        Me.Label85 = New Label()
        Me.STORAGE_FILESYSTEM_INCLUDE = New TextBox()
        Me.Label89 = New Label()
        Me.STORAGE_FILESYSTEM_EXCLUDE = New TextBox()
        Me.TabPage26 = New TabPage()
        Me.TableLayoutPanel18 = New TableLayoutPanel()
        Me.Label90 = New Label()
        Me.STORAGE_DATABASE_TYPE = New ComboBox()
        Me.STORAGE_DATABASE_SERVER = New TextBox()
        Me.Label94 = New Label()
        Me.STORAGE_DATABASE_NAME = New TextBox()
        Me.Label93 = New Label()
        Me.STORAGE_DATABASE_USERNAME = New TextBox()
        Me.STORAGE_DATABASE_PASSWORD = New TextBox()
        Me.tpProject = New TabPage()
        Me.Label12 = New Label()
        Me.tbProjectTitle = New TextBox()
        Me.Label22 = New Label()
        Me.tbProjectName = New TextBox()
        Me.tpPortal = New TabPage()
        Me.Label21 = New Label()
        Me.tbPortalTenantName = New TextBox()
        Me.Label56 = New Label()
        Me.tbPortalTitle = New TextBox()
        Me.Label57 = New Label()
        Me.tbPortalSupportCert = New TextBox()
        Me.Label58 = New Label()
        Me.tbPortalAdminCert = New TextBox()
        Me.tpSharePoint = New TabPage()
        Me.Label73 = New Label()
        Me.Label71 = New Label()
        Me.tbAppPassword = New TextBox()
        Me.tpDevPortal = New TabPage()
        Me.lblTitle = New Label()
        Me.Label91 = New Label()
        Me.tbDevPortalAPIEndpoint = New TextBox()
        Me.tpDatabase = New TabPage()
        Me.Label92 = New Label()
        Me.tbMasterDatabaseServer = New TextBox()
        Me.Label83 = New Label()
        Me.tbMasterDatabaseCatalog = New TextBox()
        Me.Label5 = New Label()
        Me.tbMasterDatabaseUser = New TextBox()
        Me.Label33 = New Label()
        Me.tbMasterDatabasePassword = New TextBox()
        Me.txtWebServerProduct = New TextBox()
        Me.cbWebServerSSLCertificate = New ComboBox()
        Me.txtWebServerCORS = New TextBox()
        Me.txtWebServerSMTPPassword = New TextBox()
        Me.btnWebServerControllerBrowse = New Button()
        Me.Panel4 = New Panel()
        Me.txtWebServerHealthCheckDirectory = New TextBox()
        Me.Button2 = New Button()
        Me.Panel6 = New Panel()
        Me.txtWebServerCustomerWebSitesDirectory = New TextBox()
        Me.Button3 = New Button()
        Me.tabSectionWebCustomer = New TabControl()
        Me.tabPagePayment = New TabPage()
        Me.tableLayoutPanelPrimaryControls = New TableLayoutPanel()
        Me.LabelPM = New Label()
        Me.LabelPO1 = New Label()
        Me.TextBoxPaymentOptions = New TextBox()
        Me.tableLayoutPanelSecondaryControls = New TableLayoutPanel()
        Me.LabelPM2 = New Label()
        Me.TextBoxPaymentMessage = New TextBox()
        Me.tabPageLocalisation = New TabPage()
        Me.tableLayoutPanelDetailView = New TableLayoutPanel()
        Me.LabelID = New Label()
        Me.TextBoxID = New TextBox()
        Me.LabelCurrency = New Label()
        Me.TextBoxCurrency = New TextBox()
        Me.tabPageSales = New TabPage()
        Me.tableLayoutPanelListView = New TableLayoutPanel()
        Me.LabelSI1 = New Label()
        Me.TextBoxDefaultSalesIDText = New TextBox()
        Me.LabelT = New Label()
        Me.TextBoxThanks = New TextBox()
        Me.LabelT2 = New Label()
        Me.TextBoxTerms = New TextBox()
        Me.tabPageCommunication = New TabPage()
        Me.tableLayoutPanelEditExtend = New TableLayoutPanel()
        Me.LabelFrom_CUS = New Label()
        Me.TextBoxFrom_Customers = New TextBox()
        Me.TextBoxFrom_System = New TextBox()
        Me.tableLayoutPanelEditEnhance = New TableLayoutPanel()
        Me.LabelSA = New Label()
        Me.TextBoxServerAddress = New TextBox()
        Me.TextBoxSA2 = New TextBox()
        Me.tabCloud = New TabPage()
        Me.tlpCL = New TableLayoutPanel()
        Me.lblCL = New Label()
        Me.lblAPI = New Label()
        Me.tbAPI = New TextBox()
        Me.lblKeyCL = New Label()
        Me.tbKeyCL = New TextBox()
        Me.lblSecret = New Label()
        Me.tbSecret = New TextBox()
        Me.lblVersion = New Label()
        Me.lblInfo = New Label()
        Me.lblNote = New Label()
        Me.tabRTR = New TabPage()
        Me.tlpRTR = New TableLayoutPanel()
        Me.lblSecuRPC = New Label()
        Me.lblKeyRTR = New Label()
        Me.tbKeyRTR = New TextBox()
        Me.lblSecretRTR = New Label()
        Me.tbSecretRTR = New TextBox()
        Me.lblKeyBO = New Label()
        Me.lblMMI = New Label()
        Me.lblSecretMMI = New Label()
        Me.tabP2P = New TabPage()
        Me.lblKeyP2P = New Label()
        Me.lblKeyV2 = New Label()
        Me.tbKeyV2 = New TextBox()
        Me.lblSecretV2 = New Label()
        Me.lblPeers = New Label()
        Me.lblDuration = New Label()
        Me.lblBestView = New Label()
        Me.tabCustomActions = New TabPage()
        Me.tlpCustomActions = New TableLayoutPanel()
        Me.Label41 = New Label()
        Me.cboIgnoreKeysPolicy = New ComboBox()
        Me.Label40 = New Label()
        Me.cboSyncActionsDirection = New ComboBox()
        Me.Label42 = New Label()
        Me.txtdiffmergeprimary = New TextBox()
        Me.Label43 = New Label()
        Me.txtdiffmergesecondary = New TextBox()
        Me.Label44 = New Label()
        Me.txtdiffmergethirdfile = New TextBox()
        Me.Label46 = New Label()
        Me.txtBaseFile = New TextBox()
        Me.btnOK = New Button()
        Me.btnCancel = New Button()
        Me.tabDiffMerge = New TabPage()
        Me.tlpDiffMerge = New TableLayoutPanel()
        Me.Label7 = New Label()
        Me.txtDiffMergeTool = New TextBox()
        Me.Label6 = New Label()
        Me.txtDiffMergeArguments = New TextBox()
        Me.Label9 = New Label()
        Me.txtDiffMergeBaseFile = New TextBox()
        Me.Label45 = New Label()
        Me.txtDiffMerge1stFile = New TextBox()
        Me.txtDiffMerge2ndFile = New TextBox()
        Me.txtDiffMerge3rdFile = New TextBox()
        Me.tbPollingSourceProbe = New TabPage()
        Me.tlp28 = New TableLayoutPanel()
        Me.lbl900 = New Label()
        Me.cmbDiskCache = New ComboBox()
        Me.lbl901 = New Label()
        Me.txtDiskCacheDrive = New TextBox()
        Me.lbl902 = New Label()
        Me.cmbDiskCacheSize = New ComboBox()
        Me.chk901 = New CheckBox()
        Me.chk902 = New CheckBox()
        Me.chk903 = New CheckBox()
        Me.tlp29 = New TableLayoutPanel()
        Me.lbl903 = New Label()
        Me.txtProbeName = New TextBox()
        Me.lbl904 = New Label()
        Me.txtProbeLocation = New TextBox()
        Me.lbl905 = New Label()
        Me.cmbPollingSourceProbeDestination = New ComboBox()
        Me.chk1201 = New CheckBox()
        Me.chk1202 = New CheckBox()
        Me.chk1203 = New CheckBox()
        Me.chk1204 = New CheckBox()
        Me.chk1205 = New CheckBox()
        Me.chk502 = New CheckBox()
        Me.chk503 = New CheckBox()
        Me.chk701 = New CheckBox()
        Me.chk702 = New CheckBox()
        Me.chk703 = New CheckBox()
        Me.chk704 = New CheckBox()
        Me.chk705 = New CheckBox()
        Me.chk706 = New CheckBox()
        Me.TabPageServices = New TabPage()
        Me.TableLayoutPanel19 = New TableLayoutPanel()
        Me.cboEnvVersion = New ComboBox()
        Me.cboEnvBuild = New ComboBox()
        Me.lblReadOnlyList = New Label()
        Me.cboReadOnlyList = New ComboBox()
        Me.lblLocationId = New Label()
        Me.lblSystemID = New Label()
        Me.lblSiteName = New Label()
        Me.lblBusinessUnit = New Label()
        Me.lblTimeZone = New Label()
        Me.lblTimeZoneOffset = New Label()
        Me.TabPageBUSettings = New TabPage()
        Me.lblSystemID1 = New Label()
        Me.lblCurrentSystemID = New Label()
        Me.lblSiteName1 = New Label()
        Me.lblCurrentSiteName = New Label()
        Me.lblBusinessUnit1 = New Label()
        Me.lblCurrentBusinessUnit = New Label()
        Me.TabPageTimeZone = New TabPage()
        Me.lblTimeZone1 = New Label()
        Me.lblCurrentTimeZone = New Label()
        Me.lblTimeZoneOffset1 = New Label()
        Me.lblCurrentTimeZoneOffset = New Label()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Dock = DockStyle.Fill
        Me.TabControl1.TabPages.AddRange(New TabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6, Me.TabPage7, Me.TabPage8, Me.TabPage9, Me.TabPage10, Me.TabPage11, Me.TabPage12, Me.TabPage13, Me.TabPage14, Me.TabPage15, Me.TabPage16, Me.TabPage17, Me.TabPage18, Me.TabPage19, Me.TabPage20, Me.TabPage21, Me.TabPage22, Me.TabPage23, Me.TabPage24, Me.TabPage25, Me.TabPage26, Me.tpProject, Me.tpPortal, Me.tpSharePoint, Me.tpDevPortal, Me.tpDatabase, Me.tabCloud, Me.tabRTR, Me.tabP2P, Me.tabCustomActions, Me.tabDiffMerge, Me.tbPollingSourceProbe, Me.TabPageServices, Me.TabPageBUSettings, Me.TabPageTimeZone})
        '
        'Panel1: the button bar under TabControl1, one Panel per button
        '
        Me.Panel1.Dock = DockStyle.Bottom
        Me.Panel1.Height = 40
        Me.Panel1.Padding = New Padding(6)
        Me.Panel1.Controls.AddRange(New Control() {Me.Panel2, Me.Panel3, Me.Panel5})
        Me.Panel2.Dock = DockStyle.Right
        Me.Panel2.Width = 86
        Me.Panel2.Padding = New Padding(6, 0, 0, 0)
        Me.Panel2.Controls.Add(Me.bBack)
        Me.Panel3.Dock = DockStyle.Right
        Me.Panel3.Width = 86
        Me.Panel3.Padding = New Padding(6, 0, 0, 0)
        Me.Panel3.Controls.Add(Me.bNext)
        Me.Panel5.Dock = DockStyle.Right
        Me.Panel5.Width = 86
        Me.Panel5.Padding = New Padding(6, 0, 0, 0)
        Me.Panel5.Controls.Add(Me.bCancel)
        Me.bBack.Dock = DockStyle.Fill
        Me.bBack.Text = "< Back"
        Me.bNext.Dock = DockStyle.Fill
        Me.bNext.Text = "Next >"
        Me.bCancel.Dock = DockStyle.Fill
        Me.bCancel.Text = "Cancel"
        '
        'TabPage1
        '
        Me.TabPage1.Text = "Provider"
        TwoColumns(Me.TabPage1, Me.TableLayoutPanel1)
        Me.TableLayoutPanel1.Controls.AddRange(New Control() {Me.Label1, Me.Label2, Me.CLOUD_PROVIDER, Me.textCLOUD_BUCKET, Me.CLOUD_BUCKET})
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 2)
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Choose the cloud provider"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Provider"
        Me.CLOUD_PROVIDER.Dock = DockStyle.Fill
        Me.textCLOUD_BUCKET.AutoSize = True
        Me.textCLOUD_BUCKET.Text = "Bucket"
        Me.CLOUD_BUCKET.Dock = DockStyle.Fill
        '
        'TabPage2
        '
        Me.TabPage2.Text = "TabPage2"
        TwoColumns(Me.TabPage2, Me.TableLayoutPanel10)
        Me.TableLayoutPanel10.AutoScroll = True
        Me.TableLayoutPanel10.Controls.AddRange(New Control() {Me.Label68, Me.Label67, Me.Label66, Me.Label65, Me.Label64, Me.Label63, Me.Label62, Me.Label61, Me.Label60, Me.Label59, Me.Label55, Me.Label54, Me.Label53, Me.Label52, Me.Label51, Me.Label50, Me.Label49, Me.Label39, Me.Label3})
        Me.Label68.Text = "Label68"
        Me.Label67.Text = "Label67"
        Me.Label66.Text = "Label66"
        Me.Label65.Text = "Label65"
        Me.Label64.Text = "Label64"
        Me.Label63.Text = "Label63"
        Me.Label62.Text = "Label62"
        Me.Label61.Text = "Label61"
        Me.Label60.Text = "Label60"
        Me.Label59.Text = "Label59"
        Me.Label55.Text = "Label55"
        Me.Label54.Text = "Label54"
        Me.Label53.Text = "Label53"
        Me.Label52.Text = "Label52"
        Me.Label51.Text = "Label51"
        Me.Label50.Text = "Label50"
        Me.Label49.Text = "Label49"
        Me.Label39.Text = "Label39"
        Me.Label3.Text = "Label3"
        '
        'TabPage3
        '
        Me.TabPage3.Text = "Amazon S3"
        TwoColumns(Me.TabPage3, Me.TableLayoutPanel3)
        Me.TableLayoutPanel3.Controls.AddRange(New Control() {Me.Label4, Me.CLOUD_AMAZON_S3_ID, Me.CLOUD_AMAZON_S3_KEY, Me.Label87, Me.CLOUD_AMAZON_S3_REGION, Me.CLOUD_AMAZON_S3_ENDPOINT, Me.CLOUD_AMAZON_S3_REDUCED})
        Me.TableLayoutPanel3.SetRowSpan(Me.Label4, 2)
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Access key ID and secret key"
        Me.CLOUD_AMAZON_S3_ID.Dock = DockStyle.Fill
        Me.CLOUD_AMAZON_S3_KEY.Dock = DockStyle.Fill
        Me.TableLayoutPanel3.SetRowSpan(Me.Label87, 2)
        Me.Label87.AutoSize = True
        Me.Label87.Text = "Region"
        Me.CLOUD_AMAZON_S3_REGION.Dock = DockStyle.Fill
        Me.CLOUD_AMAZON_S3_ENDPOINT.Dock = DockStyle.Fill
        Me.TableLayoutPanel3.SetColumnSpan(Me.CLOUD_AMAZON_S3_REDUCED, 2)
        Me.CLOUD_AMAZON_S3_REDUCED.AutoSize = True
        Me.CLOUD_AMAZON_S3_REDUCED.Text = "Reduced redundancy"
        '
        'TabPage4
        '
        Me.TabPage4.Text = "Rackspace"
        TwoColumns(Me.TabPage4, Me.TableLayoutPanel4)
        Me.TableLayoutPanel4.Controls.AddRange(New Control() {Me.Label8, Me.CLOUD_RACKSPACE_USERNAME, Me.CLOUD_RACKSPACE_API_KEY})
        Me.TableLayoutPanel4.SetRowSpan(Me.Label8, 2)
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Username and API key"
        Me.CLOUD_RACKSPACE_USERNAME.Dock = DockStyle.Fill
        Me.CLOUD_RACKSPACE_API_KEY.Dock = DockStyle.Fill
        '
        'TabPage5
        '
        Me.TabPage5.Text = "EMC Atmos"
        TwoColumns(Me.TabPage5, Me.TableLayoutPanel5)
        Me.TableLayoutPanel5.Controls.AddRange(New Control() {Me.Label10, Me.CLOUD_EMC_ATMOS_FULL_TOKEN_ID, Me.CLOUD_EMC_ATMOS_SHARED_SECRET, Me.Label95, Me.CLOUD_EMC_ATMOS_ENDPOINT, Me.CLOUD_EMC_ATMOS_PORT})
        Me.TableLayoutPanel5.SetRowSpan(Me.Label10, 2)
        Me.Label10.AutoSize = True
        Me.Label10.Text = "Full token ID and shared secret"
        Me.CLOUD_EMC_ATMOS_FULL_TOKEN_ID.Dock = DockStyle.Fill
        Me.CLOUD_EMC_ATMOS_SHARED_SECRET.Dock = DockStyle.Fill
        Me.TableLayoutPanel5.SetRowSpan(Me.Label95, 2)
        Me.Label95.AutoSize = True
        Me.Label95.Text = "Endpoint and port"
        Me.CLOUD_EMC_ATMOS_ENDPOINT.Dock = DockStyle.Fill
        Me.CLOUD_EMC_ATMOS_PORT.Dock = DockStyle.Fill
        '
        'TabPage6
        '
        Me.TabPage6.Text = "Nirvanix"
        TwoColumns(Me.TabPage6, Me.TableLayoutPanel6)
        Me.TableLayoutPanel6.Controls.AddRange(New Control() {Me.Label11, Me.CLOUD_NIRVANIX_APP_NAME, Me.Label13, Me.CLOUD_NIRVANIX_APP_KEY, Me.Label14, Me.CLOUD_NIRVANIX_USERNAME, Me.CLOUD_NIRVANIX_PASSWORD})
        Me.Label11.AutoSize = True
        Me.Label11.Text = "Application name"
        Me.CLOUD_NIRVANIX_APP_NAME.Dock = DockStyle.Fill
        Me.Label13.AutoSize = True
        Me.Label13.Text = "Application key"
        Me.CLOUD_NIRVANIX_APP_KEY.Dock = DockStyle.Fill
        Me.TableLayoutPanel6.SetRowSpan(Me.Label14, 2)
        Me.Label14.AutoSize = True
        Me.Label14.Text = "Username and password"
        Me.CLOUD_NIRVANIX_USERNAME.Dock = DockStyle.Fill
        Me.CLOUD_NIRVANIX_PASSWORD.Dock = DockStyle.Fill
        '
        'TabPage7
        '
        Me.TabPage7.Text = "Microsoft Azure"
        TwoColumns(Me.TabPage7, Me.TableLayoutPanel7)
        Me.TableLayoutPanel7.Controls.AddRange(New Control() {Me.Label16, Me.CLOUD_MICROSOFT_AZURE_ACCOUNT, Me.CLOUD_MICROSOFT_AZURE_ACCESS_KEY})
        Me.TableLayoutPanel7.SetRowSpan(Me.Label16, 2)
        Me.Label16.AutoSize = True
        Me.Label16.Text = "Account and access key"
        Me.CLOUD_MICROSOFT_AZURE_ACCOUNT.Dock = DockStyle.Fill
        Me.CLOUD_MICROSOFT_AZURE_ACCESS_KEY.Dock = DockStyle.Fill
        '
        'TabPage8 to TabPage13
        '
        Me.TabPage8.Text = "TabPage8"
        Rows(Me.TabPage8, Me.Label17, Me.TextBox1, Me.Label18, Me.Label19)
        Me.Label17.Text = "Label17"
        Me.Label18.Text = "Label18"
        Me.Label19.Text = "Label19"
        Me.TabPage9.Text = "TabPage9"
        Rows(Me.TabPage9, Me.TextBox2, Me.Label20, Me.TextBox3)
        Me.Label20.Text = "Label20"
        Me.TabPage10.Text = "TabPage10"
        Rows(Me.TabPage10, Me.TextBox4, Me.TextBox5, Me.Label23, Me.Label24, Me.TextBox6)
        Me.Label23.Text = "Label23"
        Me.Label24.Text = "Label24"
        Me.TabPage11.Text = "TabPage11"
        Rows(Me.TabPage11, Me.Label25, Me.TextBox7, Me.TextBox8, Me.Label26, Me.Label27, Me.TextBox9)
        Me.Label25.Text = "Label25"
        Me.Label26.Text = "Label26"
        Me.Label27.Text = "Label27"
        Me.TabPage12.Text = "TabPage12"
        Rows(Me.TabPage12, Me.TextBox10, Me.Label28, Me.Label29, Me.TextBox11, Me.TextBox12, Me.Label30, Me.Label31, Me.TextBox13)
        Me.Label28.Text = "Label28"
        Me.Label29.Text = "Label29"
        Me.Label30.Text = "Label30"
        Me.Label31.Text = "Label31"
        Me.TabPage13.Text = "TabPage13"
        Rows(Me.TabPage13, Me.Label32, Me.TextBox14)
        Me.Label32.Text = "Label32"
        '
        'TabPage14
        '
        Me.TabPage14.Text = "TabPage14"
        '
        'TabPage15
        '
        Me.TabPage15.Text = "TabPage15"
        TwoColumns(Me.TabPage15, Me.TableLayoutPanel2)
        Me.TableLayoutPanel2.Controls.AddRange(New Control() {Me.Label48, Me.TextBox15, Me.TextBox16})
        Me.TableLayoutPanel2.SetRowSpan(Me.Label48, 2)
        Me.Label48.AutoSize = True
        Me.Label48.Text = "Label48"
        Me.TextBox15.Dock = DockStyle.Fill
        Me.TextBox16.Dock = DockStyle.Fill
        '
        'TabPage16
        '
        Me.TabPage16.Text = "Test"
        TwoColumns(Me.TabPage16, Me.TableLayoutPanel8)
        Me.TableLayoutPanel8.Controls.AddRange(New Control() {Me.Label47, Me.OPTIMISE, Me.LATENCY, Me.Label34, Me.DOWNLOAD, Me.Label35, Me.UPLOAD, Me.CONNECTIVITY, Me.Label15, Me.STORAGE_IMAGE, Me.bTest, Me.TEST_SIZE, Me.bRecalculate, Me.ProgressBar, Me.ProgressText})
        Me.TableLayoutPanel8.SetRowSpan(Me.Label47, 2)
        Me.Label47.AutoSize = True
        Me.Label47.Text = "Optimisation and latency"
        Me.OPTIMISE.Dock = DockStyle.Fill
        Me.LATENCY.Dock = DockStyle.Fill
        Me.Label34.AutoSize = True
        Me.Label34.Text = "Download speed"
        Me.DOWNLOAD.Dock = DockStyle.Fill
        Me.Label35.AutoSize = True
        Me.Label35.Text = "Upload speed"
        Me.UPLOAD.Dock = DockStyle.Fill
        Me.TableLayoutPanel8.SetColumnSpan(Me.CONNECTIVITY, 2)
        Me.CONNECTIVITY.AutoSize = True
        Me.Label15.AutoSize = True
        Me.Label15.Text = "Storage image"
        Me.STORAGE_IMAGE.Dock = DockStyle.Fill
        Me.bTest.Text = "Test"
        Me.TEST_SIZE.Dock = DockStyle.Fill
        Me.bRecalculate.Text = "Recalculate"
        Me.ProgressBar.Dock = DockStyle.Fill
        Me.TableLayoutPanel8.SetColumnSpan(Me.ProgressText, 2)
        Me.ProgressText.AutoSize = True
        '
        'TabPage17
        '
        Me.TabPage17.Text = "TabPage17"
        TwoColumns(Me.TabPage17, Me.TableLayoutPanel9)
        Me.TableLayoutPanel9.Controls.AddRange(New Control() {Me.Label37, Me.TextBox17, Me.Label38, Me.TextBox18, Me.Label74, Me.TextBox19, Me.TextBox20})
        Me.Label37.AutoSize = True
        Me.Label37.Text = "Label37"
        Me.TextBox17.Dock = DockStyle.Fill
        Me.Label38.AutoSize = True
        Me.Label38.Text = "Label38"
        Me.TextBox18.Dock = DockStyle.Fill
        Me.TableLayoutPanel9.SetRowSpan(Me.Label74, 2)
        Me.Label74.AutoSize = True
        Me.Label74.Text = "Label74"
        Me.TextBox19.Dock = DockStyle.Fill
        Me.TextBox20.Dock = DockStyle.Fill
        '
        'TabPage19
        '
        Me.TabPage19.Text = "Proxy"
        TwoColumns(Me.TabPage19, Me.TableLayoutPanel11)
        Me.TableLayoutPanel11.Controls.AddRange(New Control() {Me.Label72, Me.CLOUD_PROXY, Me.Label70, Me.CLOUD_PROXY_USERNAME, Me.Label75, Me.CLOUD_PROXY_PASSWORD, Me.Label69, Me.CLOUD_PROXY_DOMAIN})
        Me.Label72.AutoSize = True
        Me.Label72.Text = "Proxy"
        Me.CLOUD_PROXY.Dock = DockStyle.Fill
        Me.Label70.AutoSize = True
        Me.Label70.Text = "Username"
        Me.CLOUD_PROXY_USERNAME.Dock = DockStyle.Fill
        Me.Label75.AutoSize = True
        Me.Label75.Text = "Password"
        Me.CLOUD_PROXY_PASSWORD.Dock = DockStyle.Fill
        Me.Label69.AutoSize = True
        Me.Label69.Text = "Domain"
        Me.CLOUD_PROXY_DOMAIN.Dock = DockStyle.Fill
        '
        'TabPage20
        '
        Me.TabPage20.Text = "Windows share"
        TwoColumns(Me.TabPage20, Me.TableLayoutPanel12)
        Me.TableLayoutPanel12.Controls.AddRange(New Control() {Me.Label76, Me.CLOUD_WINDOWS_SHARE})
        Me.Label76.AutoSize = True
        Me.Label76.Text = "Share"
        Me.CLOUD_WINDOWS_SHARE.Dock = DockStyle.Fill
        '
        'TabPage21
        '
        Me.TabPage21.Text = "WebDAV"
        TwoColumns(Me.TabPage21, Me.TableLayoutPanel13)
        Me.TableLayoutPanel13.Controls.AddRange(New Control() {Me.Label80, Me.CLOUD_WEBDAV_URL, Me.Label79, Me.CLOUD_WEBDAV_USERNAME, Me.Label78, Me.CLOUD_WEBDAV_PASSWORD, Me.Label77, Me.CLOUD_WEBDAV_DOMAIN})
        Me.Label80.AutoSize = True
        Me.Label80.Text = "URL"
        Me.CLOUD_WEBDAV_URL.Dock = DockStyle.Fill
        Me.Label79.AutoSize = True
        Me.Label79.Text = "Username"
        Me.CLOUD_WEBDAV_USERNAME.Dock = DockStyle.Fill
        Me.Label78.AutoSize = True
        Me.Label78.Text = "Password"
        Me.CLOUD_WEBDAV_PASSWORD.Dock = DockStyle.Fill
        Me.Label77.AutoSize = True
        Me.Label77.Text = "Domain"
        Me.CLOUD_WEBDAV_DOMAIN.Dock = DockStyle.Fill
        '
        'TabPage22
        '
        Me.TabPage22.Text = "FTP"
        TwoColumns(Me.TabPage22, Me.TableLayoutPanel14)
        Me.TableLayoutPanel14.Controls.AddRange(New Control() {Me.Label81, Me.CLOUD_FTP_URL, Me.Label84, Me.CLOUD_FTP_USERNAME, Me.CLOUD_FTP_PASSWORD, Me.CLOUD_FTP_PASSIVE})
        Me.Label81.AutoSize = True
        Me.Label81.Text = "URL"
        Me.CLOUD_FTP_URL.Dock = DockStyle.Fill
        Me.TableLayoutPanel14.SetRowSpan(Me.Label84, 2)
        Me.Label84.AutoSize = True
        Me.Label84.Text = "Username and password"
        Me.CLOUD_FTP_USERNAME.Dock = DockStyle.Fill
        Me.CLOUD_FTP_PASSWORD.Dock = DockStyle.Fill
        Me.TableLayoutPanel14.SetColumnSpan(Me.CLOUD_FTP_PASSIVE, 2)
        Me.CLOUD_FTP_PASSIVE.AutoSize = True
        Me.CLOUD_FTP_PASSIVE.Text = "Passive mode"
        '
        'TabPage23
        '
        Me.TabPage23.Text = "CloudDrive"
        TwoColumns(Me.TabPage23, Me.TableLayoutPanel15)
        Me.TableLayoutPanel15.Controls.AddRange(New Control() {Me.Label88, Me.CLOUD_CLOUDDRIVE_USERNAME, Me.Label86, Me.CLOUD_CLOUDDRIVE_PASSWORD})
        Me.Label88.AutoSize = True
        Me.Label88.Text = "Username"
        Me.CLOUD_CLOUDDRIVE_USERNAME.Dock = DockStyle.Fill
        Me.Label86.AutoSize = True
        Me.Label86.Text = "Password"
        Me.CLOUD_CLOUDDRIVE_PASSWORD.Dock = DockStyle.Fill
        '
        'TabPage24
        '
        Me.TabPage24.Text = "Storage"
        TwoColumns(Me.TabPage24, Me.TableLayoutPanel16)
        Me.TableLayoutPanel16.AutoScroll = True
        Me.TableLayoutPanel16.Controls.AddRange(New Control() {Me.Label36, Me.STORAGE_PROVIDER, Me.STORAGE_CLUSTER_SIZE, Me.Label82, Me.STORAGE_ENCRYPTION, Me.STORAGE_COMPRESSION, Me.Upload0, Me.Upload1, Me.Upload2, Me.Upload3, Me.Upload4, Me.Upload5, Me.Upload6, Me.Upload7, Me.Upload8, Me.Upload9, Me.Upload10, Me.Upload11, Me.Upload12, Me.Upload13, Me.Upload14, Me.Upload15, Me.Upload16, Me.Upload17, Me.Upload18, Me.Upload19, Me.Upload20, Me.Upload21, Me.Upload22, Me.Upload23})
        Me.TableLayoutPanel16.SetRowSpan(Me.Label36, 2)
        Me.Label36.AutoSize = True
        Me.Label36.Text = "Storage provider and cluster size"
        Me.STORAGE_PROVIDER.Dock = DockStyle.Fill
        Me.STORAGE_CLUSTER_SIZE.Dock = DockStyle.Fill
        Me.Label82.AutoSize = True
        Me.Label82.Text = "Encryption"
        Me.STORAGE_ENCRYPTION.Dock = DockStyle.Fill
        Me.TableLayoutPanel16.SetColumnSpan(Me.STORAGE_COMPRESSION, 2)
        Me.STORAGE_COMPRESSION.AutoSize = True
        Me.STORAGE_COMPRESSION.Text = "Compression"
        Me.Upload0.Text = "Upload 0:00"
        Me.Upload1.Text = "Upload 1:00"
        Me.Upload2.Text = "Upload 2:00"
        Me.Upload3.Text = "Upload 3:00"
        Me.Upload4.Text = "Upload 4:00"
        Me.Upload5.Text = "Upload 5:00"
        Me.Upload6.Text = "Upload 6:00"
        Me.Upload7.Text = "Upload 7:00"
        Me.Upload8.Text = "Upload 8:00"
        Me.Upload9.Text = "Upload 9:00"
        Me.Upload10.Text = "Upload 10:00"
        Me.Upload11.Text = "Upload 11:00"
        Me.Upload12.Text = "Upload 12:00"
        Me.Upload13.Text = "Upload 13:00"
        Me.Upload14.Text = "Upload 14:00"
        Me.Upload15.Text = "Upload 15:00"
        Me.Upload16.Text = "Upload 16:00"
        Me.Upload17.Text = "Upload 17:00"
        Me.Upload18.Text = "Upload 18:00"
        Me.Upload19.Text = "Upload 19:00"
        Me.Upload20.Text = "Upload 20:00"
        Me.Upload21.Text = "Upload 21:00"
        Me.Upload22.Text = "Upload 22:00"
        Me.Upload23.Text = "Upload 23:00"
        '
        'TabPage25
        '
        Me.TabPage25.Text = "Files"
        TwoColumns(Me.TabPage25, Me.TableLayoutPanel17)
        Me.TableLayoutPanel17.Controls.AddRange(New Control() {Me.Label85, Me.STORAGE_FILESYSTEM_INCLUDE, Me.Label89, Me.STORAGE_FILESYSTEM_EXCLUDE})
        Me.Label85.AutoSize = True
        Me.Label85.Text = "Include"
        Me.STORAGE_FILESYSTEM_INCLUDE.Dock = DockStyle.Fill
        Me.Label89.AutoSize = True
        Me.Label89.Text = "Exclude"
        Me.STORAGE_FILESYSTEM_EXCLUDE.Dock = DockStyle.Fill
        '
        'TabPage26
        '
        Me.TabPage26.Text = "Database"
        TwoColumns(Me.TabPage26, Me.TableLayoutPanel18)
        Me.TableLayoutPanel18.Controls.AddRange(New Control() {Me.Label90, Me.STORAGE_DATABASE_TYPE, Me.STORAGE_DATABASE_SERVER, Me.Label94, Me.STORAGE_DATABASE_NAME, Me.Label93, Me.STORAGE_DATABASE_USERNAME, Me.STORAGE_DATABASE_PASSWORD})
        Me.TableLayoutPanel18.SetRowSpan(Me.Label90, 2)
        Me.Label90.AutoSize = True
        Me.Label90.Text = "Type and server"
        Me.STORAGE_DATABASE_TYPE.Dock = DockStyle.Fill
        Me.STORAGE_DATABASE_SERVER.Dock = DockStyle.Fill
        Me.Label94.AutoSize = True
        Me.Label94.Text = "Database name"
        Me.STORAGE_DATABASE_NAME.Dock = DockStyle.Fill
        Me.TableLayoutPanel18.SetRowSpan(Me.Label93, 2)
        Me.Label93.AutoSize = True
        Me.Label93.Text = "Username and password"
        Me.STORAGE_DATABASE_USERNAME.Dock = DockStyle.Fill
        Me.STORAGE_DATABASE_PASSWORD.Dock = DockStyle.Fill
        '
        'tpProject to tpDatabase
        '
        Me.tpProject.Text = "Project"
        Rows(Me.tpProject, Me.Label12, Me.tbProjectTitle, Me.Label22, Me.tbProjectName)
        Me.Label12.Text = "Project title"
        Me.Label22.Text = "Project name"
        Me.tpPortal.Text = "Portal"
        Rows(Me.tpPortal, Me.Label21, Me.tbPortalTenantName, Me.Label56, Me.tbPortalTitle, Me.Label57, Me.tbPortalSupportCert, Me.Label58, Me.tbPortalAdminCert)
        Me.Label21.Text = "Tenant name"
        Me.Label56.Text = "Portal title"
        Me.Label57.Text = "Support certificate"
        Me.Label58.Text = "Admin certificate"
        Me.tpSharePoint.Text = "SharePoint"
        Rows(Me.tpSharePoint, Me.Label73, Me.Label71, Me.tbAppPassword)
        Me.Label73.Text = "SharePoint app"
        Me.Label71.Text = "App password"
        Me.tpDevPortal.Text = "Developer portal"
        Rows(Me.tpDevPortal, Me.lblTitle, Me.Label91, Me.tbDevPortalAPIEndpoint)
        Me.lblTitle.Text = "Developer portal"
        Me.Label91.Text = "API endpoint"
        Me.tpDatabase.Text = "Master database"
        Rows(Me.tpDatabase, Me.Label92, Me.tbMasterDatabaseServer, Me.Label83, Me.tbMasterDatabaseCatalog, Me.Label5, Me.tbMasterDatabaseUser, Me.Label33, Me.tbMasterDatabasePassword)
        Me.Label92.Text = "Server"
        Me.Label83.Text = "Catalog"
        Me.Label5.Text = "User"
        Me.Label33.Text = "Password"
        '
        'TabPage18: the web server page, with tabSectionWebCustomer under its fields
        '
        Me.TabPage18.Text = "Web server"
        Me.tabSectionWebCustomer.Dock = DockStyle.Fill
        Me.TabPage18.Controls.Add(Me.tabSectionWebCustomer)
        Rows(Me.TabPage18, Me.txtWebServerProduct, Me.cbWebServerSSLCertificate, Me.txtWebServerCORS, Me.txtWebServerSMTPPassword, Me.btnWebServerControllerBrowse, Me.Panel4, Me.Panel6)
        Me.btnWebServerControllerBrowse.Text = "Browse for the controller..."
        Me.Panel4.Height = 25
        Me.Panel4.Controls.AddRange(New Control() {Me.txtWebServerHealthCheckDirectory, Me.Button2})
        Me.txtWebServerHealthCheckDirectory.Dock = DockStyle.Fill
        Me.Button2.Dock = DockStyle.Right
        Me.Button2.Width = 200
        Me.Button2.Text = "Health check directory..."
        Me.Panel6.Height = 25
        Me.Panel6.Controls.AddRange(New Control() {Me.txtWebServerCustomerWebSitesDirectory, Me.Button3})
        Me.txtWebServerCustomerWebSitesDirectory.Dock = DockStyle.Fill
        Me.Button3.Dock = DockStyle.Right
        Me.Button3.Width = 200
        Me.Button3.Text = "Customer web sites directory..."
        Me.tabSectionWebCustomer.TabPages.AddRange(New TabPage() {Me.tabPagePayment, Me.tabPageLocalisation, Me.tabPageSales, Me.tabPageCommunication})
        Me.tabPagePayment.Text = "Payment"
        TwoColumns(Me.tabPagePayment, Me.tableLayoutPanelSecondaryControls)
        TwoColumns(Me.tabPagePayment, Me.tableLayoutPanelPrimaryControls)
        Me.tableLayoutPanelPrimaryControls.Dock = DockStyle.Top
        Me.tableLayoutPanelPrimaryControls.AutoSize = True
        Me.tableLayoutPanelPrimaryControls.Controls.AddRange(New Control() {Me.LabelPM, Me.LabelPO1, Me.TextBoxPaymentOptions})
        Me.tableLayoutPanelPrimaryControls.SetColumnSpan(Me.LabelPM, 2)
        Me.LabelPM.AutoSize = True
        Me.LabelPM.Text = "Payment"
        Me.LabelPO1.AutoSize = True
        Me.LabelPO1.Text = "Payment options"
        Me.TextBoxPaymentOptions.Dock = DockStyle.Fill
        Me.tableLayoutPanelSecondaryControls.Controls.AddRange(New Control() {Me.LabelPM2, Me.TextBoxPaymentMessage})
        Me.LabelPM2.AutoSize = True
        Me.LabelPM2.Text = "Payment message"
        Me.TextBoxPaymentMessage.Dock = DockStyle.Fill
        Me.tabPageLocalisation.Text = "Localisation"
        TwoColumns(Me.tabPageLocalisation, Me.tableLayoutPanelDetailView)
        Me.tableLayoutPanelDetailView.Controls.AddRange(New Control() {Me.LabelID, Me.TextBoxID, Me.LabelCurrency, Me.TextBoxCurrency})
        Me.LabelID.AutoSize = True
        Me.LabelID.Text = "ID"
        Me.TextBoxID.Dock = DockStyle.Fill
        Me.LabelCurrency.AutoSize = True
        Me.LabelCurrency.Text = "Currency"
        Me.TextBoxCurrency.Dock = DockStyle.Fill
        Me.tabPageSales.Text = "Sales"
        TwoColumns(Me.tabPageSales, Me.tableLayoutPanelListView)
        Me.tableLayoutPanelListView.Controls.AddRange(New Control() {Me.LabelSI1, Me.TextBoxDefaultSalesIDText, Me.LabelT, Me.TextBoxThanks, Me.LabelT2, Me.TextBoxTerms})
        Me.LabelSI1.AutoSize = True
        Me.LabelSI1.Text = "Default sales ID text"
        Me.TextBoxDefaultSalesIDText.Dock = DockStyle.Fill
        Me.LabelT.AutoSize = True
        Me.LabelT.Text = "Thanks"
        Me.TextBoxThanks.Dock = DockStyle.Fill
        Me.LabelT2.AutoSize = True
        Me.LabelT2.Text = "Terms"
        Me.TextBoxTerms.Dock = DockStyle.Fill
        Me.tabPageCommunication.Text = "Communication"
        TwoColumns(Me.tabPageCommunication, Me.tableLayoutPanelEditEnhance)
        TwoColumns(Me.tabPageCommunication, Me.tableLayoutPanelEditExtend)
        Me.tableLayoutPanelEditExtend.Dock = DockStyle.Top
        Me.tableLayoutPanelEditExtend.AutoSize = True
        Me.tableLayoutPanelEditExtend.Controls.AddRange(New Control() {Me.LabelFrom_CUS, Me.TextBoxFrom_Customers, Me.TextBoxFrom_System})
        Me.tableLayoutPanelEditExtend.SetRowSpan(Me.LabelFrom_CUS, 2)
        Me.LabelFrom_CUS.AutoSize = True
        Me.LabelFrom_CUS.Text = "From: customers and system"
        Me.TextBoxFrom_Customers.Dock = DockStyle.Fill
        Me.TextBoxFrom_System.Dock = DockStyle.Fill
        Me.tableLayoutPanelEditEnhance.Controls.AddRange(New Control() {Me.LabelSA, Me.TextBoxServerAddress, Me.TextBoxSA2})
        Me.tableLayoutPanelEditEnhance.SetRowSpan(Me.LabelSA, 2)
        Me.LabelSA.AutoSize = True
        Me.LabelSA.Text = "Server address"
        Me.TextBoxServerAddress.Dock = DockStyle.Fill
        Me.TextBoxSA2.Dock = DockStyle.Fill
        '
        'tabCloud, tabRTR and tabP2P
        '
        Me.tabCloud.Text = "Cloud"
        TwoColumns(Me.tabCloud, Me.tlpCL)
        Me.tlpCL.Controls.AddRange(New Control() {Me.lblCL, Me.lblAPI, Me.tbAPI, Me.lblKeyCL, Me.tbKeyCL, Me.lblSecret, Me.tbSecret, Me.lblVersion, Me.lblInfo, Me.lblNote})
        Me.tlpCL.SetColumnSpan(Me.lblCL, 2)
        Me.lblCL.AutoSize = True
        Me.lblCL.Text = "Cloud"
        Me.lblAPI.AutoSize = True
        Me.lblAPI.Text = "API"
        Me.tbAPI.Dock = DockStyle.Fill
        Me.lblKeyCL.AutoSize = True
        Me.lblKeyCL.Text = "Key"
        Me.tbKeyCL.Dock = DockStyle.Fill
        Me.lblSecret.AutoSize = True
        Me.lblSecret.Text = "Secret"
        Me.tbSecret.Dock = DockStyle.Fill
        Me.tlpCL.SetColumnSpan(Me.lblVersion, 2)
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Text = "Version"
        Me.tlpCL.SetColumnSpan(Me.lblInfo, 2)
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Text = "Info"
        Me.tlpCL.SetColumnSpan(Me.lblNote, 2)
        Me.lblNote.AutoSize = True
        Me.lblNote.Text = "Note"
        Me.tabRTR.Text = "RTR"
        TwoColumns(Me.tabRTR, Me.tlpRTR)
        Me.tlpRTR.Controls.AddRange(New Control() {Me.lblSecuRPC, Me.lblKeyRTR, Me.tbKeyRTR, Me.lblSecretRTR, Me.tbSecretRTR, Me.lblKeyBO, Me.lblMMI, Me.lblSecretMMI})
        Me.tlpRTR.SetColumnSpan(Me.lblSecuRPC, 2)
        Me.lblSecuRPC.AutoSize = True
        Me.lblSecuRPC.Text = "SecuRPC"
        Me.lblKeyRTR.AutoSize = True
        Me.lblKeyRTR.Text = "RTR key"
        Me.tbKeyRTR.Dock = DockStyle.Fill
        Me.lblSecretRTR.AutoSize = True
        Me.lblSecretRTR.Text = "RTR secret"
        Me.tbSecretRTR.Dock = DockStyle.Fill
        Me.tlpRTR.SetColumnSpan(Me.lblKeyBO, 2)
        Me.lblKeyBO.AutoSize = True
        Me.lblKeyBO.Text = "BO key"
        Me.tlpRTR.SetColumnSpan(Me.lblMMI, 2)
        Me.lblMMI.AutoSize = True
        Me.lblMMI.Text = "MMI"
        Me.tlpRTR.SetColumnSpan(Me.lblSecretMMI, 2)
        Me.lblSecretMMI.AutoSize = True
        Me.lblSecretMMI.Text = "MMI secret"
        Me.tabP2P.Text = "P2P"
        Rows(Me.tabP2P, Me.lblKeyP2P, Me.lblKeyV2, Me.tbKeyV2, Me.lblSecretV2, Me.lblPeers, Me.lblDuration, Me.lblBestView)
        Me.lblKeyP2P.Text = "P2P key"
        Me.lblKeyV2.Text = "Key (v2)"
        Me.lblSecretV2.Text = "Secret (v2)"
        Me.lblPeers.Text = "Peers"
        Me.lblDuration.Text = "Duration"
        Me.lblBestView.Text = "Best view"
        '
        'tabCustomActions and tabDiffMerge
        '
        Me.tabCustomActions.Text = "Custom actions"
        TwoColumns(Me.tabCustomActions, Me.tlpCustomActions)
        Me.tlpCustomActions.Controls.AddRange(New Control() {Me.Label41, Me.cboIgnoreKeysPolicy, Me.Label40, Me.cboSyncActionsDirection, Me.Label42, Me.txtdiffmergeprimary, Me.Label43, Me.txtdiffmergesecondary, Me.Label44, Me.txtdiffmergethirdfile, Me.Label46, Me.txtBaseFile, Me.btnOK, Me.btnCancel})
        Me.Label41.AutoSize = True
        Me.Label41.Text = "Ignore keys policy"
        Me.cboIgnoreKeysPolicy.Dock = DockStyle.Fill
        Me.Label40.AutoSize = True
        Me.Label40.Text = "Sync actions direction"
        Me.cboSyncActionsDirection.Dock = DockStyle.Fill
        Me.Label42.AutoSize = True
        Me.Label42.Text = "Primary file"
        Me.txtdiffmergeprimary.Dock = DockStyle.Fill
        Me.Label43.AutoSize = True
        Me.Label43.Text = "Secondary file"
        Me.txtdiffmergesecondary.Dock = DockStyle.Fill
        Me.Label44.AutoSize = True
        Me.Label44.Text = "Third file"
        Me.txtdiffmergethirdfile.Dock = DockStyle.Fill
        Me.Label46.AutoSize = True
        Me.Label46.Text = "Base file"
        Me.txtBaseFile.Dock = DockStyle.Fill
        Me.btnOK.Text = "OK"
        Me.btnCancel.Text = "Cancel"
        Me.tabDiffMerge.Text = "Diff/merge"
        TwoColumns(Me.tabDiffMerge, Me.tlpDiffMerge)
        Me.tlpDiffMerge.Controls.AddRange(New Control() {Me.Label7, Me.txtDiffMergeTool, Me.Label6, Me.txtDiffMergeArguments, Me.Label9, Me.txtDiffMergeBaseFile, Me.Label45, Me.txtDiffMerge1stFile, Me.txtDiffMerge2ndFile, Me.txtDiffMerge3rdFile})
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Tool"
        Me.txtDiffMergeTool.Dock = DockStyle.Fill
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Arguments"
        Me.txtDiffMergeArguments.Dock = DockStyle.Fill
        Me.Label9.AutoSize = True
        Me.Label9.Text = "Base file"
        Me.txtDiffMergeBaseFile.Dock = DockStyle.Fill
        Me.tlpDiffMerge.SetRowSpan(Me.Label45, 3)
        Me.Label45.AutoSize = True
        Me.Label45.Text = "1st, 2nd and 3rd files"
        Me.txtDiffMerge1stFile.Dock = DockStyle.Fill
        Me.txtDiffMerge2ndFile.Dock = DockStyle.Fill
        Me.txtDiffMerge3rdFile.Dock = DockStyle.Fill
        '
        'tbPollingSourceProbe
        '
        Me.tbPollingSourceProbe.Text = "Polling source probe"
        TwoColumns(Me.tbPollingSourceProbe, Me.tlp29)
        TwoColumns(Me.tbPollingSourceProbe, Me.tlp28)
        Me.tlp28.Dock = DockStyle.Top
        Me.tlp28.AutoSize = True
        Me.tlp28.Controls.AddRange(New Control() {Me.lbl900, Me.cmbDiskCache, Me.lbl901, Me.txtDiskCacheDrive, Me.lbl902, Me.cmbDiskCacheSize, Me.chk901, Me.chk902, Me.chk903})
        Me.lbl900.AutoSize = True
        Me.lbl900.Text = "Disk cache"
        Me.cmbDiskCache.Dock = DockStyle.Fill
        Me.lbl901.AutoSize = True
        Me.lbl901.Text = "Disk cache drive"
        Me.txtDiskCacheDrive.Dock = DockStyle.Fill
        Me.lbl902.AutoSize = True
        Me.lbl902.Text = "Disk cache size"
        Me.cmbDiskCacheSize.Dock = DockStyle.Fill
        Me.chk901.Text = "chk901"
        Me.chk902.Text = "chk902"
        Me.chk903.Text = "chk903"
        Me.tlp29.AutoScroll = True
        Me.tlp29.Controls.AddRange(New Control() {Me.lbl903, Me.txtProbeName, Me.lbl904, Me.txtProbeLocation, Me.lbl905, Me.cmbPollingSourceProbeDestination, Me.chk1201, Me.chk1202, Me.chk1203, Me.chk1204, Me.chk1205, Me.chk502, Me.chk503, Me.chk701, Me.chk702, Me.chk703, Me.chk704, Me.chk705, Me.chk706})
        Me.lbl903.AutoSize = True
        Me.lbl903.Text = "Probe name"
        Me.txtProbeName.Dock = DockStyle.Fill
        Me.lbl904.AutoSize = True
        Me.lbl904.Text = "Probe location"
        Me.txtProbeLocation.Dock = DockStyle.Fill
        Me.lbl905.AutoSize = True
        Me.lbl905.Text = "Destination"
        Me.cmbPollingSourceProbeDestination.Dock = DockStyle.Fill
        Me.chk1201.Text = "chk1201"
        Me.chk1202.Text = "chk1202"
        Me.chk1203.Text = "chk1203"
        Me.chk1204.Text = "chk1204"
        Me.chk1205.Text = "chk1205"
        Me.chk502.Text = "chk502"
        Me.chk503.Text = "chk503"
        Me.chk701.Text = "chk701"
        Me.chk702.Text = "chk702"
        Me.chk703.Text = "chk703"
        Me.chk704.Text = "chk704"
        Me.chk705.Text = "chk705"
        Me.chk706.Text = "chk706"
        '
        'TabPageServices, TabPageBUSettings and TabPageTimeZone
        '
        Me.TabPageServices.Text = "Services"
        TwoColumns(Me.TabPageServices, Me.TableLayoutPanel19)
        Me.TableLayoutPanel19.Controls.AddRange(New Control() {Me.cboEnvVersion, Me.cboEnvBuild, Me.lblReadOnlyList, Me.cboReadOnlyList, Me.lblLocationId, Me.lblSystemID, Me.lblSiteName, Me.lblBusinessUnit, Me.lblTimeZone, Me.lblTimeZoneOffset})
        Me.cboEnvBuild.Dock = DockStyle.Fill
        Me.lblReadOnlyList.AutoSize = True
        Me.lblReadOnlyList.Text = "Read-only list"
        Me.cboReadOnlyList.Dock = DockStyle.Fill
        Me.lblLocationId.AutoSize = True
        Me.lblLocationId.Text = "Location ID"
        Me.lblSystemID.AutoSize = True
        Me.lblSystemID.Text = "System ID"
        Me.lblSiteName.AutoSize = True
        Me.lblSiteName.Text = "Site name"
        Me.lblBusinessUnit.AutoSize = True
        Me.lblBusinessUnit.Text = "Business unit"
        Me.lblTimeZone.AutoSize = True
        Me.lblTimeZone.Text = "Time zone"
        Me.lblTimeZoneOffset.AutoSize = True
        Me.lblTimeZoneOffset.Text = "Time zone offset"
        Me.TabPageBUSettings.Text = "Business unit"
        Rows(Me.TabPageBUSettings, Me.lblSystemID1, Me.lblCurrentSystemID, Me.lblSiteName1, Me.lblCurrentSiteName, Me.lblBusinessUnit1, Me.lblCurrentBusinessUnit)
        Me.lblSystemID1.Text = "System ID"
        Me.lblCurrentSystemID.Text = "Current system ID"
        Me.lblSiteName1.Text = "Site name"
        Me.lblCurrentSiteName.Text = "Current site name"
        Me.lblBusinessUnit1.Text = "Business unit"
        Me.lblCurrentBusinessUnit.Text = "Current business unit"
        Me.TabPageTimeZone.Text = "Time zone"
        Rows(Me.TabPageTimeZone, Me.lblTimeZone1, Me.lblCurrentTimeZone, Me.lblTimeZoneOffset1, Me.lblCurrentTimeZoneOffset)
        Me.lblTimeZone1.Text = "Time zone"
        Me.lblCurrentTimeZone.Text = "Current time zone"
        Me.lblTimeZoneOffset1.Text = "Time zone offset"
        Me.lblCurrentTimeZoneOffset.Text = "Current time zone offset"
        '
        'Main
        '
        Me.ClientSize = New System.Drawing.Size(600, 420)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Text = "Configuration"
        Me.ResumeLayout(False)
    End Sub

    'Puts a two-column table (labels left, fields filling the rest) on a page.
    Private Shared Sub TwoColumns(page As TabPage, table As TableLayoutPanel)
        page.Controls.Add(table)
        table.ColumnCount = 2
        table.ColumnStyles.Add(New ColumnStyle())
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        table.Dock = DockStyle.Fill
    End Sub

    'Stacks controls on a page in rows from the top, in the order given.
    Private Shared Sub Rows(page As Control, ParamArray controls() As Control)
        For i As Integer = controls.Length - 1 To 0 Step -1
            controls(i).Dock = DockStyle.Top
            page.Controls.Add(controls(i))
        Next
    End Sub
End Class
