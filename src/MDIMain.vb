' Defines the main window of a Windows Forms application and holds the fields for its menu strip,
' toolbar buttons, tooltip, help provider, embedded web browser and data table adapters. Every
' control field is declared WithEvents, so event handler methods can attach to it with Handles
' clauses. The constructor builds the controls through InitializeComponent, and none of these
' fields can be used before that call. Dispose runs in a fixed order: it first releases the
' components container, then lets the base Form clean up in a Finally block.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these menu and toolbar objects directly.
    ''' WithEvents means that assigning a new object to a field moves any Handles-bound handlers
    ''' onto that object. Setting a field to Nothing detaches those handlers.
    ''' </summary>
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A field named ToolTip hides the type of the same name for unqualified use inside this class.
    ''' That is why the type is written out with its full namespace in these declarations.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' These are toolbar buttons, not menu items. Their numeric suffixes skip values, so a button's
    ''' position on the toolbar cannot be worked out from its name.
    ''' </summary>
    Friend WithEvents _Toolbar1_Button2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _Toolbar1_Button3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _Toolbar1_Button7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _Toolbar1_Button8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _Toolbar1_Button10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _Toolbar1_Button11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _Toolbar1_Button12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _Toolbar1_Button13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _Toolbar1_Button14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _Toolbar1_Button16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _Toolbar1_Button18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _Toolbar1_Button20 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ProductsCategoriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebSitePageManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StoreFirstPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactUsPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckOutPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutUsPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PriceListPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConditionsPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrderStatusPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CreatingShoppingCartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SendFormConfigCreditCardGatewayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EmailReceiptMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncryptedEmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MetaTagsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TemplatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebSitePreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternetWebSiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocalDriveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadFTPTransferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImportFromV3xOrV4xToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatabaseRepairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImageControlListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OnlineUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WebBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GoToSCSWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A HelpProvider shows help only for the controls it has been linked to, through its Set
    ''' methods. Declaring it here does not attach help to anything.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' CatExtTableAdapter2 and CatExtTableAdapter1 are two separate instances of the same adapter
    ''' type. Settings or state changed on one do not carry over to the other.
    ''' </summary>
    Friend WithEvents CatExtTableAdapter2 As VALVOFEN.DemoStore6DataSetTableAdapters.CatExtTableAdapter
    Friend WithEvents CategoryTableAdapter1 As VALVOFEN.DemoStore6DataSetTableAdapters.CategoryTableAdapter
    Friend WithEvents CatExtTableAdapter1 As VALVOFEN.DemoStore6DataSetTableAdapters.CatExtTableAdapter
    Friend WithEvents InventoryControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The WebBrowser control holds unmanaged browser resources. It is released along with the
    ''' form's other child controls when the form is disposed. Its navigation events can be handled
    ''' through WithEvents.
    ''' </summary>
    Friend WithEvents WebUpdate As System.Windows.Forms.WebBrowser
    Friend WithEvents RemoteSupporteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Integer fields start at 0 in Visual Basic, so this counter begins at zero for each new form
    ''' instance.
    ''' </summary>
    Private m_ChildFormNumber As Integer
    ''' <summary>
    ''' Field initializers run inside the constructor, after the base Form constructor and before
    ''' InitializeComponent. This flag is therefore already False while the controls are being
    ''' created, and any event raised during that setup will see False.
    ''' </summary>
    Private vFormLoad As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first. Until it does, every control field above is Nothing, and
    ''' touching one would throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base class still disposes the form even if disposing the
        ' components container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, and other managed
            ' objects must not be touched. The container can also be Nothing if no component on
            ' the form needed one, so both conditions are checked before calling Dispose on it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Form's base Dispose releases the window handle and disposes the child controls in
            ' its Controls collection. It must run exactly once per Dispose call, whatever
            ' happened above.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
