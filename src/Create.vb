Imports VALVOFEN.DemoStore6DataSet
Imports System.Xml
Imports System.Text
Imports System.Threading
Imports System.IO
Imports Microsoft.VisualBasic
Imports ICSharpCode.SharpZipLib.Zip
Imports kellerman_Software.FileManagerEx
Imports kellerman_Software

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Create
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Control disposal runs only when called from Dispose(), not from the finalizer, and is
        ' skipped when the designer never created a components container.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs from Finally so the base form is still disposed even if disposing a component
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents chkCategoriesName As System.Windows.Forms.CheckBox
    Friend WithEvents ScriptComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents HelpButton1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SocialNetworkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SocialNetworkTableAdapter As VALVOFEN.DemoStore6DataSetTableAdapters.SocialNetworkTableAdapter

    'Introduce variables and constants (if any) for use in all functions
    Dim vClearViewedList As String = "Clear Viewed List" 'hard coded values
    ''' <summary>
    ''' These texts start out in English. Plain Dim fields are Private, so only code in this class
    ''' can replace them.
    ''' </summary>
    Dim vSearchTEXT As String = "Search"
    Dim vApply As String = "Apply"
    Dim vSaveTEXT As String = "Save:"
    Dim vDescriptionTABS As String = "Description"
    Dim vTabTechnicalSpecs As String = "Technical Specs"
    Dim vRelatedProducts As String = "Related Products"
    ''' <summary>
    ''' This text holds HTML line breaks and goes into a page as markup, so edits must keep the tags
    ''' intact.
    ''' </summary>
    Dim vSpecialPromotionCode As String = "Do you have a special promotion code? <br> If so, please enter it below. <br>"
    Dim vShowingTEXT As String = "Showing"
    Dim vResultsTEXT As String = "Results"
    Dim vOfTEXT As String = "of"
    Dim vAllManufacturers As String = "All Manufacturers"
    ''' <summary>
    ''' This text holds HTML font markup rather than plain text. Changing it changes the rendered
    ''' label's style as well as its wording.
    ''' </summary>
    Dim vZipCodeTEXT As String = "<b><font face='Arial' color='#000000' size='2'>Zip: </font></b><font face='Arial' color='#000000' size='1'>(Postcode)</font>"
    Dim vSocialNetwork As String = "" 'Read.vb Get_Other_Options()
    ''' <summary>
    ''' Starts False so a run goes ahead unless this flag is set to True.
    ''' </summary>
    Dim vCancel As Boolean = False ' indicates user to cancel operatation.
    ''' <summary>
    ''' This opens the urlset element but never closes it. Entries must be appended and a closing
    ''' urlset tag added before the text is saved, or the sitemap is not well-formed XML.
    ''' </summary>
    Dim vSiteMap As String = "<?xml version=""1.0"" encoding=""UTF-8""?>" & vbNewLine & "<urlset xmlns=""http://www.sitemaps.org/schemas/sitemap/0.9"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:schemaLocation=""http://www.sitemaps.org/schemas/sitemap/0.9 http://www.sitemaps.org/schemas/sitemap/0.9/sitemap.xsd"">" & vbNewLine & "<!-- created with 'Shopping Cart System' http://www.cartmaker.example/ -->" & vbNewLine
    Dim vInvData As String = "" ' contains invisible data. Copied to shipping and payment.
    Dim vLayoutReview As String = "" ' contains Layout review.
    ''' <summary>
    ''' Declared with no As clause, so the field's type is Object even though it starts as an empty
    ''' string.
    ''' </summary>
    Dim vFirstHyperlink = "" ' contains first page hyperlink.
    ''' <summary>
    ''' The counters all start at zero, so a count that is never added to stays 0 rather than
    ''' undefined.
    ''' </summary>
    Dim vOPBarTotal As Integer = 0 ' store the total breadcrumb files 
    Dim vProCatExt_Total As Integer = 0  ' store the total pcategory pages
    Dim vProducts_Total As Integer = 0 ' store the total products pages
    Dim vProductsFirstPage_Total As Integer = 0 ' store the total product pages to be displayed in first page 
    Dim vOnSaleFirstPage_Total As Integer = 0 ' store the total "On Sale" product pages to be displayed in first page.
    Dim vCategory_Total As Integer = 0 ' store the total categorie pages.
    Dim vExPages_Total As Integer = 0 ' store the total extra pages.
    Dim vStartTime As Date ' contains the start time the program begins to create the files
    ''' <summary>
    ''' The menu and page texts start as "" so they can be appended to with &amp; without a Nothing
    ''' check.
    ''' </summary>
    Dim vPagesMenuAllPages As String = "" ' stores the complete pages menu for all pages.
    Dim vPagesMenuFirtPage As String = "" ' stores the complete pages menu for first page.
    Dim vPagesTollbarMenu As String = "" ' stores toobar menu.
    Dim vGetProductsList As String '(Create_Btn_Start) Contains the list of products, needed for option "Create Only Changed Files", stores products list, options and owner information in local disk so they can be compared.
    Dim vCategoryMenuAllPages As String = "" ' stores the complete categorie menu for all pages.
    Dim vCategoryMenuFirtPage As String = ""  ' stores the complete categorie menu for first page.
    Dim vPaymentLogo As String = "" ' images to display in first page (payment)
    Dim vAddOnFlash1 As String = "" 'accepts up to two flash videos.
    Dim vAddOnFlash2 As String = "" 'accepts up to two flash videos.
    Dim vSearchData As String = "" ' stores the data searched by users
    ''' <summary>
    ''' The Integer 20 is converted implicitly and stored as the string "20". Code using this field
    ''' gets text, not a number.
    ''' </summary>
    Dim vTextBoxSize As String = 20 ' text box width
    Dim vSearchForm As String = "" ' stores the searching form. In order to also use it for "Related items" search as they are similar forms.
    Dim vStandardPage As String = "" ' stores the standard pages.
    Dim vStandardLeftCenter As String = "" ' indicates if standard pages comes in LEFT or CENTER
    Dim vStandardRightCenter As String = "" ' indicates if standard pages comes in RIGHT or CENTER
    Dim vStandardCenterCenter As String = "" ' indicates if standard pages comes in CENTER
    Dim vHiddenHyperlink As String = "" ' Hyperlink saved on top of the index file to support browsers older than IE6.
    Dim vCartInfo As String = "" ' Contains the information needed to create cart.htm
    Dim vCartFirstPage As String = "" ' Contains the information needed to create cart2.htm
    Dim vProductStyle As String = "" ' stores the "Products" style from menu
    Dim vProductExtStyle As String = "" ' stores the "Products" style from menu
    Dim vFirstPageProducts As String = "" 'contains the products displayed in first page "popular" or "random".
    Dim vOnSaleFirstPage As String = "" 'Shows On-Sale products in First page
    Dim vOnSaleCategory As String = "" 'Shows On-Sale products in Category
    Dim vNewProducts As String = "" ' indicate the product that are nuew with note "New"
    Dim vManufacturers As String = "" ' stores the manufacturers style from menu
    Dim vSetViewedProducts As String = "" ' views the view products.
    Dim vMetaTag As String = "" ' stores meta tag
    Dim vCheckOutInfo As String = "" ' Contains the information needed to create checkout.htm
    Dim vTaxesTable As String = "" ' Tax table
    Dim vShippMethod As String = "" ' Shipping method
    Dim vLimitMethod As String = "" ' Shipping methods have limitation
    Dim vLocations As String = "" ' Shippping locations (states) or zones
    Dim vShippMethodSelection As String = "" 'Shipping method selected
    ''' <summary>
    ''' These two have no initializer and start as Nothing, unlike the fields around them. In VB,
    ''' &amp; treats Nothing as "", and = "" is True for Nothing.
    ''' </summary>
    Dim vCouponCheckOutCode As String
    Dim vCouponBotton As String
    Dim vBasketInfo As String = ""
    ' ****************Personalized Options Table*********************************************************************************************************

    Dim gOptions As String = ""
    ''' <summary>
    ''' The g fields all start as "" so they can be built up by concatenation without a Nothing
    ''' check.
    ''' </summary>
    Dim gCallFunct As String = ""
    Dim gJavaCode As String = ""
    Dim gButton As String = ""
    Dim gJavaPrice As String = ""
    Dim gPayPal As String = ""
    Dim gSelecType As String = ""
    ''' <summary>
    ''' Starts False and stays False until code in this class sets it.
    ''' </summary>
    Dim WebBCompleted As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run before anything touches the controls or adapters, because every
    ''' WithEvents field is Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
