' Declares the Windows Forms wizard window `Main`, a Form subclass, and every control and state
' field it holds. The tab pages carry the provider account, proxy, database, storage-option and
' test screens, and Back, Next and Cancel buttons sit beside them. Below the controls, private
' fields hold the cloud client and settings objects, two thread-pool callbacks, progress and
' status text, measured speeds, and flags for testing, cancelling, loading, completion and
' changes. All controls are `Friend WithEvents`, so any method in this class can bind to their
' events with a `Handles` clause.
Imports System.ComponentModel
Imports System.Configuration
Imports SolutionCommon.Constants
Imports SolutionCommon.Functions
Imports SolutionCommon.Strings
Imports SolutionCommon.System

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is a plain `IContainer` field without `WithEvents`, so no handler can bind to it with
    ''' `Handles`. It starts as `Nothing` like every reference field here.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The numbered labels and text boxes up to `TextBox14` keep their default names. Only their
    ''' type and their grouping beside `TabPage8` to `TabPage13` are fixed by these declarations.
    ''' </summary>
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' `bBack`, `bNext` and `bCancel` are the wizard's navigation buttons. Being `WithEvents`, each
    ''' can drive a `Click` handler that moves between pages of `TabControl1`.
    ''' </summary>
    Friend WithEvents bBack As System.Windows.Forms.Button
    Friend WithEvents bNext As System.Windows.Forms.Button
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' `TabControl1` holds the numbered `TabPage` fields. Its `SelectedIndex` is zero-based, which
    ''' matches the zero starting value of `iCurrentTab` and `iPreviousTab` below.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' `CLOUD_PROVIDER` is a `ComboBox`. Its `SelectedIndex` is -1 while nothing is chosen, so code
    ''' reading it must allow for that before indexing anything.
    ''' </summary>
    Friend WithEvents CLOUD_PROVIDER As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here, the credential controls follow a `CLOUD_&lt;PROVIDER&gt;_&lt;FIELD&gt;` naming
    ''' pattern, and each provider's fields sit next to its own `TabPage` declaration. These are
    ''' ordinary text boxes, so whatever the user types reaches code as a raw `String`, possibly
    ''' empty.
    ''' </summary>
    Friend WithEvents CLOUD_AMAZON_S3_KEY As System.Windows.Forms.TextBox
    Friend WithEvents CLOUD_AMAZON_S3_ID As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents CLOUD_RACKSPACE_API_KEY As System.Windows.Forms.TextBox
    Friend WithEvents CLOUD_RACKSPACE_USERNAME As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents CLOUD_EMC_ATMOS_SHARED_SECRET As System.Windows.Forms.TextBox
    Friend WithEvents CLOUD_EMC_ATMOS_FULL_TOKEN_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents CLOUD_NIRVANIX_USERNAME As System.Windows.Forms.TextBox
    Friend WithEvents CLOUD_NIRVANIX_PASSWORD As System.Windows.Forms.TextBox
    Friend WithEvents CLOUD_NIRVANIX_APP_KEY As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CLOUD_NIRVANIX_APP_NAME As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents CLOUD_MICROSOFT_AZURE_ACCESS_KEY As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CLOUD_MICROSOFT_AZURE_ACCOUNT As System.Windows.Forms.TextBox
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The `TableLayoutPanel` fields only arrange child controls in rows and columns and hold no
    ''' values of their own.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    ''' <summary>
    ''' `OPTIMISE` and `LATENCY` are combo boxes, so their choices arrive as a selected item or
    ''' index, not as free text.
    ''' </summary>
    Friend WithEvents OPTIMISE As System.Windows.Forms.ComboBox
    Friend WithEvents LATENCY As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' `DOWNLOAD`, `UPLOAD` and `CONNECTIVITY` are `Label` controls despite their names. The user
    ''' cannot edit them, so anything they show must be written to their `Text` property by code.
    ''' </summary>
    Friend WithEvents DOWNLOAD As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents UPLOAD As System.Windows.Forms.Label
    Friend WithEvents CONNECTIVITY As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' `STORAGE_IMAGE` is a combo box whose choices arrive as a selected item or index, not as free
    ''' text.
    ''' </summary>
    Friend WithEvents STORAGE_IMAGE As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' `CLOUD_WINDOWS_SHARE` is a single text box holding the whole share path as one string.
    ''' </summary>
    Friend WithEvents CLOUD_WINDOWS_SHARE As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' The four proxy fields (domain, password, username and the proxy address) are separate text
    ''' boxes. An empty username or password therefore reads as an empty string rather than
    ''' `Nothing`.
    ''' </summary>
    Friend WithEvents CLOUD_PROXY_DOMAIN As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents CLOUD_PROXY_PASSWORD As System.Windows.Forms.TextBox
    Friend WithEvents CLOUD_PROXY_USERNAME As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents CLOUD_PROXY As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    ''' <summary>
    ''' `textCLOUD_BUCKET` is a `Label`, not a `TextBox`. The editable value lives in `CLOUD_BUCKET`
    ''' on the next line.
    ''' </summary>
    Friend WithEvents textCLOUD_BUCKET As System.Windows.Forms.Label
    Friend WithEvents CLOUD_BUCKET As System.Windows.Forms.TextBox
    ''' <summary>
    ''' `bTest` and `bRecalculate` pair with `TestCallback` and `RecalculateCallback` further down,
    ''' which have the delegate type `ThreadPool.QueueUserWorkItem` takes.
    ''' </summary>
    Friend WithEvents bTest As System.Windows.Forms.Button
    Friend WithEvents bRecalculate As System.Windows.Forms.Button
    ''' <summary>
    ''' `TEST_SIZE` is a combo box, so any size it offers reaches code as item text or an index and
    ''' must be converted before it is used as a number.
    ''' </summary>
    Friend WithEvents TEST_SIZE As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The S3 endpoint and the S3 region in `CLOUD_AMAZON_S3_REGION` are two separate combo boxes,
    ''' so the two selections can disagree unless code keeps them in step.
    ''' </summary>
    Friend WithEvents CLOUD_AMAZON_S3_ENDPOINT As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' The WebDAV fields mirror the proxy group, with domain, password, username and URL as four
    ''' text boxes.
    ''' </summary>
    Friend WithEvents CLOUD_WEBDAV_DOMAIN As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents CLOUD_WEBDAV_PASSWORD As System.Windows.Forms.TextBox
    Friend WithEvents CLOUD_WEBDAV_USERNAME As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents CLOUD_WEBDAV_URL As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    ''' <summary>
    ''' `TextBox17` to `TextBox20` and their labels keep designer default names. Only their types
    ''' are fixed here.
    ''' </summary>
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label81 As System.Windows.Forms.Label
    ''' <summary>
    ''' The FTP group has password, username and URL text boxes plus the `CLOUD_FTP_PASSIVE` check
    ''' box declared further down.
    ''' </summary>
    Friend WithEvents CLOUD_FTP_PASSWORD As System.Windows.Forms.TextBox
    Friend WithEvents CLOUD_FTP_USERNAME As System.Windows.Forms.TextBox
    Friend WithEvents CLOUD_FTP_URL As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CLOUD_AMAZON_S3_REGION As System.Windows.Forms.ComboBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    ''' <summary>
    ''' `CLOUD_EMC_ATMOS_ENDPOINT` and `CLOUD_EMC_ATMOS_PORT` are combo boxes. Any port they hold
    ''' arrives as text, so it must be parsed to an integer, and parsing fails on empty or
    ''' non-numeric input.
    ''' </summary>
    Friend WithEvents CLOUD_EMC_ATMOS_ENDPOINT As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage23 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label86 As System.Windows.Forms.Label
    ''' <summary>
    ''' The CloudDrive tab holds only a username and a password text box.
    ''' </summary>
    Friend WithEvents CLOUD_CLOUDDRIVE_PASSWORD As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents CLOUD_CLOUDDRIVE_USERNAME As System.Windows.Forms.TextBox
    ''' <summary>
    ''' `STORAGE_CLUSTER_SIZE` is a combo box, so the size it holds arrives as item text or an
    ''' index, not as a typed number.
    ''' </summary>
    Friend WithEvents STORAGE_CLUSTER_SIZE As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' There are twenty-four upload check boxes, numbered `Upload0` to `Upload23`. Each carries one
    ''' on/off value through its `Checked` property.
    ''' </summary>
    Friend WithEvents Upload0 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload1 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload2 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload3 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload4 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload5 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload6 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload7 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload8 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload9 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload10 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload11 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload12 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload13 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload14 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload15 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload16 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload17 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload18 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload19 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload20 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload21 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload22 As System.Windows.Forms.CheckBox
    Friend WithEvents Upload23 As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' `CLOUD_AMAZON_S3_REDUCED` is a check box, so this S3 option is a yes/no `Checked` value.
    ''' </summary>
    Friend WithEvents CLOUD_AMAZON_S3_REDUCED As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' `STORAGE_PROVIDER` is a separate combo box from `CLOUD_PROVIDER`, and each has its own
    ''' `SelectedIndex`.
    ''' </summary>
    Friend WithEvents STORAGE_PROVIDER As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel16 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label82 As System.Windows.Forms.Label
    ''' <summary>
    ''' Compression is an on/off check box, but `STORAGE_ENCRYPTION` is a text box, so encryption
    ''' takes typed input that may be empty.
    ''' </summary>
    Friend WithEvents STORAGE_COMPRESSION As System.Windows.Forms.CheckBox
    Friend WithEvents STORAGE_ENCRYPTION As System.Windows.Forms.TextBox
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel17 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' `STORAGE_FILESYSTEM_INCLUDE` and `STORAGE_FILESYSTEM_EXCLUDE` are free-text boxes, so any
    ''' list they hold is one string that code must split itself.
    ''' </summary>
    Friend WithEvents STORAGE_FILESYSTEM_INCLUDE As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents STORAGE_FILESYSTEM_EXCLUDE As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label90 As System.Windows.Forms.Label
    ''' <summary>
    ''' The database group has server, type, username, password and, further down,
    ''' `STORAGE_DATABASE_NAME`. Only `STORAGE_DATABASE_TYPE` is a combo box; the rest are free
    ''' text.
    ''' </summary>
    Friend WithEvents STORAGE_DATABASE_PASSWORD As System.Windows.Forms.TextBox
    Friend WithEvents STORAGE_DATABASE_SERVER As System.Windows.Forms.TextBox
    Friend WithEvents STORAGE_DATABASE_TYPE As System.Windows.Forms.ComboBox
    Friend WithEvents STORAGE_DATABASE_USERNAME As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents CLOUD_FTP_PASSIVE As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' `ProgressBar` defaults to a range of 0 to 100. Setting its `Value` outside `Minimum` to
    ''' `Maximum` throws `ArgumentOutOfRangeException`, so a value such as `iProgress` must be kept
    ''' in range before it is copied in.
    ''' </summary>
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressText As System.Windows.Forms.Label
    ''' <summary>
    ''' `Timer1` is a Windows Forms timer, so its `Tick` event runs on the form's UI thread, where
    ''' controls such as `ProgressText` may be updated directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents STORAGE_DATABASE_NAME As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents CLOUD_EMC_ATMOS_PORT As System.Windows.Forms.ComboBox
    Friend WithEvents Label95 As System.Windows.Forms.Label

    ''' <summary>
    ''' `cCloudClient` and `cCloudSettings` start as `Nothing` and must be assigned before any
    ''' member is called on them, or a `NullReferenceException` follows.
    ''' </summary>
    Dim cCloudClient As SolutionComms.CloudClient
    Dim cCloudSettings As SolutionComms.CloudSettings
    ''' <summary>
    ''' `WaitCallback` takes one `Object` argument and returns nothing. Code run through it on a
    ''' pool thread must not touch this form's controls directly, because Windows Forms controls
    ''' belong to the thread that created them.
    ''' </summary>
    Dim TestCallback As System.Threading.WaitCallback
    Dim RecalculateCallback As System.Threading.WaitCallback
    ''' <summary>
    ''' The Boolean flags `bTesting`, `bCancelled` and `bLoading` all start as `False`.
    ''' </summary>
    Dim bTesting As Boolean
    Dim bCancelled As Boolean
    Dim bLoading As Boolean
    ''' <summary>
    ''' `iCurrentTab` and `iPreviousTab` both start at 0, the index of the first tab page, until
    ''' code assigns them.
    ''' </summary>
    Dim iCurrentTab As Integer
    Dim iPreviousTab As Integer
    ''' <summary>
    ''' `bComplete` starts as `False`.
    ''' </summary>
    Dim bComplete As Boolean
    ''' <summary>
    ''' `sStatus`, `sError` and `sProvider` start as `Nothing`, not `""`. In Visual Basic, `= ""`
    ''' and `Len` treat `Nothing` like an empty string, but calling an instance method such as
    ''' `.Trim` on `Nothing` throws.
    ''' </summary>
    Dim sStatus As String
    Dim sError As String
    Dim sProvider As String
    ''' <summary>
    ''' `iProgress` starts at 0, which lies inside the progress bar's default 0 to 100 range.
    ''' </summary>
    Dim iProgress As Integer
    ''' <summary>
    ''' The speeds are `Double` and start at 0.0. Dividing by a zero speed yields `Infinity` or
    ''' `NaN` instead of an exception, so a zero speed needs an explicit check before it is used as
    ''' a divisor.
    ''' </summary>
    Dim dUploadSpeed As Double
    Dim dDownloadSpeed As Double
    ''' <summary>
    ''' `bChanged` starts as `False`, as every Boolean field does.
    ''' </summary>
    Dim bChanged As Boolean

    ' Steps TabControl1 one page forward (Next) or back (Back) and stays put at either end.
    Private Sub bNext_Click(sender As Object, e As EventArgs) Handles bNext.Click, bBack.Click
        Dim iTab As Integer = TabControl1.SelectedIndex + If(sender Is bNext, 1, -1)
        If iTab < 0 OrElse iTab >= TabControl1.TabCount Then Return
        iPreviousTab = TabControl1.SelectedIndex
        iCurrentTab = iTab
        TabControl1.SelectedIndex = iTab
    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        bCancelled = True
        Close()
    End Sub
End Class
