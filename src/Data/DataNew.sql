-- The plain schema of a new shop database: every table of DemoStore6DataSet in its column order
-- (the program reads [General] column 28 as DomainName), the two saved queries as views, and the
-- rows a new shop starts with. The build turns it, with sqlite3, into DataNew.bak, DataNewBR.bak
-- and Data\DemoStore6.mdb: SQLite files read through the OleDb stand-in (stubs/OleDb).
-- Jet types as SQLite reads them: INT, SMALLINT, DOUBLE, YESNO (0/1), TEXT(n), memo as TEXT,
-- OLE object as BLOB. Keys are assigned by the program (max + 1); there are no foreign keys.

CREATE TABLE [AddOn] (
    [AddOnID] INT PRIMARY KEY, [FlashEnable] YESNO, [FlashName] TEXT(50), [FlashEnableSize] YESNO,
    [FlashWidth] INT, [FlashHeight] INT, [FlashEnableBgColor] YESNO, [FlashBgColor] TEXT(50),
    [ScriptType] TEXT(50), [ServerName] TEXT(100), [Username] TEXT(100), [Password] TEXT(100),
    [EnableMarquee] YESNO, [MarqueeText] TEXT, [MarqueeOption] TEXT(50)
);

CREATE TABLE [Category] (
    [CatCtrl] INT PRIMARY KEY, [TreeID] INT, [Category] TEXT(50), [Description] TEXT, [DescMain] TEXT,
    [CatPath] TEXT, [HTML] YESNO, [Position] INT, [DisplayMode] TEXT(50), [ChType] TEXT(50),
    [ChPrice] DOUBLE, [DiscountGroup] TEXT(50), [CouponGroup] TEXT(50), [Image] TEXT(250),
    [LImage] TEXT(250), [BorderSize] INT, [BgColor] TEXT(50), [BorderColor] TEXT(50), [Layout] TEXT(50)
);

CREATE TABLE [CatExt] (
    [ID] INT PRIMARY KEY, [CatPath] TEXT, [ProductID] INT, [CategoryID] INT
);

CREATE TABLE [Chats] (
    [ChatID] INT PRIMARY KEY, [MsnEnable] YESNO, [MsnID] TEXT(100), [Msn1Chat] YESNO, [Msn2Chat] YESNO,
    [Msn3Chat] YESNO, [Msn4Chat] YESNO, [AolEnable] YESNO, [AolID] TEXT(100), [Aol1Chat] YESNO,
    [Aol2Chat] YESNO, [Aol3Chat] YESNO, [Aol4Chat] YESNO, [GooEnable] YESNO, [GooID] TEXT(100),
    [Goo1Chat] YESNO, [Goo2Chat] YESNO, [Goo3Chat] YESNO, [Goo4Chat] YESNO, [SkyEnable] YESNO,
    [SkyID] TEXT(100), [Sky1Chat] YESNO, [Sky2Chat] YESNO, [Sky3Chat] YESNO, [Sky4Chat] YESNO,
    [YahEnable] YESNO, [YahID] TEXT(100), [Yah1Chat] YESNO, [Yah2Chat] YESNO, [Yah3Chat] YESNO,
    [Yah4Chat] YESNO
);

CREATE TABLE [Discounts] (
    [DiscountID] INT PRIMARY KEY, [ID] TEXT(50), [Type] TEXT(50), [Name] TEXT(100), [Discount] DOUBLE,
    [Qty] INT, [Code] TEXT(50), [CheckOut] YESNO
);

CREATE TABLE [ExImages] (
    [ExImageID] INT PRIMARY KEY, [FileName] TEXT(100), [Caption] TEXT, [ProductID] INT
);

CREATE TABLE [ExPages] (
    [ID] INT PRIMARY KEY, [Position] INT, [DisableLink] YESNO, [Name] TEXT(100), [Type] TEXT(50),
    [URL] TEXT(250), [HTML] YESNO, [PageText] TEXT, [Hyperlink] YESNO, [LinkType] TEXT(50),
    [TopLink] YESNO, [Icon] BLOB, [Email] TEXT(100), [Subject] TEXT(250), [ConfURL] TEXT(100)
);

CREATE TABLE [FormFields] (
    [FormFieldsID] INT PRIMARY KEY, [FieldName1] TEXT(100), [FieldName2] TEXT(100),
    [FieldName3] TEXT(100), [FieldName4] TEXT(100), [FieldName5] TEXT(100), [FieldName6] TEXT(100),
    [FieldName7] TEXT(100), [FieldName8] TEXT(100), [FieldSize1] INT, [FieldSize2] INT, [FieldSize3] INT,
    [FieldSize4] INT, [FieldSize5] INT, [FieldSize6] INT, [FieldSize7] INT, [FieldSize8] INT,
    [FieldEnable1] YESNO, [FieldEnable2] YESNO, [FieldEnable3] YESNO, [FieldEnable4] YESNO,
    [FieldEnable5] YESNO, [FieldEnable6] YESNO, [FieldEnable7] YESNO, [FieldEnable8] YESNO
);

CREATE TABLE [General] (
    [GeneralID] INT PRIMARY KEY, [CompanyName] TEXT(50), [Address] TEXT(50), [City] TEXT(50),
    [State] TEXT(50), [Zip] TEXT(50), [Country] TEXT(50), [Phone] TEXT(20), [Fax] TEXT(20),
    [Email] TEXT(50), [BackupEmail] TEXT(250), [Payment] TEXT, [TaxName1] TEXT(50), [TaxName2] TEXT(50),
    [TaxName3] TEXT(50), [Tax1Shipping] YESNO, [Tax2Shipping] YESNO, [Tax3Shipping] YESNO,
    [ItemsPerScreen] DOUBLE, [ItemsRow] INT, [LogoImage] TEXT(50), [PriceChange] DOUBLE,
    [PriceChangeType] TEXT, [ToolbarPosition] TEXT(50), [HightToolbar] INT, [OrderBy] TEXT(50),
    [DispSearch] YESNO, [DispBlend] YESNO, [DomainName] TEXT(250), [UserFTP] TEXT(50),
    [Password] TEXT(50), [SiteFTP] TEXT(50), [PathFTP] TEXT(50), [ImageControl] INT, [ImagesWidth] DOUBLE,
    [ImagesHeigth] DOUBLE, [MenuWidth] DOUBLE, [CurrencyType] TEXT(10), [ConfirmationEmail] TEXT,
    [Keywords] TEXT, [Encrypted] YESNO, [PassEncrypt] INT, [SendType] DOUBLE, [FieldItems] TEXT(50),
    [FieldTotal] TEXT(50), [FieldFreight] TEXT(50), [FieldSalesTax] TEXT(50), [FieldTotalOrder] TEXT(50),
    [FieldPayType] TEXT(50), [FieldOrder] TEXT(50), [FieldConfirmation] TEXT(50), [FieldSendInfo] TEXT,
    [SingleLine] YESNO, [DisplayTotalOrder] YESNO, [PayPal] TEXT, [EnablePayPal] YESNO,
    [PayPalCurrency] TEXT(50), [EnablePayOptions] YESNO, [CreditCardField] YESNO, [GroupName1] TEXT(50),
    [GroupName2] TEXT(50), [GroupName3] TEXT(50), [GroupName4] TEXT(50), [PriceGroupA] DOUBLE,
    [PriceGroupB] DOUBLE, [PriceGroupC] DOUBLE, [PriceGroupD] DOUBLE, [QtyGroupA] INT, [QtyGroupB] INT,
    [QtyGroupC] INT, [QtyGroupD] INT, [Discount] YESNO, [DiscountType] TEXT(50), [Coupon1Name] TEXT(50),
    [Coupon2Name] TEXT(50), [Coupon3Name] TEXT(50), [Price1Group] DOUBLE, [Price2Group] DOUBLE,
    [Price3Group] DOUBLE, [Coup1Number] INT, [Coup2Number] INT, [Coup3Number] INT, [Coupon] YESNO,
    [CouponType] TEXT(50), [CouponCheckOut] TEXT(50), [MiniOrder] DOUBLE, [BasketType] TEXT(10),
    [CGIVAL] SMALLINT, [CGIUSA] SMALLINT, [EnableInventory] YESNO
);

CREATE TABLE [Images] (
    [ID] INT PRIMARY KEY, [Name] TEXT(100), [Location] TEXT(50)
);

CREATE TABLE [Locations] (
    [ID] INT PRIMARY KEY, [Location] TEXT(100), [Met 1] DOUBLE, [Met 2] DOUBLE, [Met 3] DOUBLE,
    [Met 4] DOUBLE, [Met 5] DOUBLE, [Tax 1] DOUBLE, [Tax 2] DOUBLE, [Tax 3] DOUBLE, [Position] INT
);

CREATE TABLE [Options] (
    [ID] INT PRIMARY KEY, [ProductID] INT, [KeyName] TEXT(255), [Position] INT, [OptName] TEXT(255),
    [Price] TEXT(255)
);

CREATE TABLE [Orders] (
    [ID] INT PRIMARY KEY, [Email Order] TEXT, [Order Number] INT, [Date] TEXT(50), [Email] TEXT,
    [Name Billing] TEXT(50), [Company Billing] TEXT(250), [Address Billing] TEXT(50),
    [City Billing] TEXT(50), [State Billing] TEXT(50), [Zip Billing] TEXT(50), [Country Billing] TEXT(50),
    [Phone Billing] TEXT(50), [Name Shipping] TEXT(50), [Company Shipping] TEXT(250),
    [Address Shipping] TEXT(50), [City Shipping] TEXT(50), [State Shipping] TEXT(50),
    [Zip Shipping] TEXT(50), [Country Shipping] TEXT(50), [Phone Shipping] TEXT(50), [Description] TEXT,
    [Type of Payment] TEXT(50), [Name on Card] TEXT(50), [Card Number] TEXT(50), [Issuing Bank] TEXT(50),
    [CVV2 Card Code] TEXT(50), [Expiration Date] TEXT(50), [SubTotal] TEXT(50), [Amount] TEXT(50),
    [Freight] TEXT(50), [Method] TEXT(50), [Tax] TEXT(50), [Comment] TEXT, [Extra1Field] TEXT(100),
    [Extra2Field] TEXT(100), [Extra3Field] TEXT(100), [Extra4Field] TEXT(100), [Extra5Field] TEXT(100),
    [Extra6Field] TEXT(100), [Extra7Field] TEXT(100), [Extra8Field] TEXT(100),
    [Extra1FieldName] TEXT(100), [Extra2FieldName] TEXT(100), [Extra3FieldName] TEXT(100),
    [Extra4FieldName] TEXT(100), [Extra5FieldName] TEXT(100), [Extra6FieldName] TEXT(100),
    [Extra7FieldName] TEXT(100), [Extra8FieldName] TEXT(100)
);

CREATE TABLE [Products] (
    [ID] INT PRIMARY KEY, [ItemN] TEXT(50), [CatCtrl] INT, [Category] TEXT, [Name] TEXT(201),
    [Description] TEXT, [L_Htm] YESNO, [D_Htm] YESNO, [Special Price] DOUBLE, [Sales Price] DOUBLE,
    [Cost Price] DOUBLE, [Weigth] DOUBLE, [Image] TEXT(50), [StretchImage] YESNO, [ImageW] INT,
    [ImageH] INT, [Customize] YESNO, [Options1] YESNO, [Options2] YESNO, [Options3] YESNO,
    [OptDesc1] TEXT, [OptDesc2] TEXT, [OptDesc3] TEXT, [ShowFirstPage] YESNO, [CatKEY] INT, [MinQty] INT,
    [MaxQty] INT, [SteQty] INT, [OnSaleFirst] YESNO, [chkSaleCat] YESNO, [Enable] YESNO,
    [LImage] TEXT(50), [LDescription] TEXT, [EnableRegular] YESNO, [DisplayProduct] YESNO,
    [txtSales] TEXT(50), [txtRegular] TEXT(50), [DisplayItemN] YESNO, [DiscountGroup] TEXT(50),
    [DisplayOptType] TEXT(50), [OptionTitle] YESNO, [CouponGroup] TEXT(50), [NoTax] YESNO,
    [Brand] TEXT(250), [DownloadFile] TEXT(250), [Position] INT, [TechnicalSpecs] TEXT, [Inventory] INT
);

CREATE TABLE [Related] (
    [RelatedID] INT PRIMARY KEY, [RelKey] INT, [ProKey] INT
);

CREATE TABLE [Shipping] (
    [ShippingID] INT PRIMARY KEY, [TypeShipping] DOUBLE, [HandlingFee] DOUBLE, [Min0Method] DOUBLE,
    [Min1Method] DOUBLE, [Min2Method] DOUBLE, [Min3Method] DOUBLE, [Min4Method] DOUBLE,
    [Min5Method] DOUBLE, [Max0Method] DOUBLE, [Max1Method] DOUBLE, [Max2Method] DOUBLE,
    [Max3Method] DOUBLE, [Max4Method] DOUBLE, [Max5Method] DOUBLE, [Free0Method] DOUBLE,
    [Free1Method] DOUBLE, [Free2Method] DOUBLE, [Free3Method] DOUBLE, [Free4Method] DOUBLE,
    [Free5Method] DOUBLE, [Enable2Method] YESNO, [Enable3Method] YESNO, [Enable4Method] YESNO,
    [Enable5Method] YESNO, [Method1Name] TEXT(50), [Method2Name] TEXT(50), [Method3Name] TEXT(50),
    [Method4Name] TEXT(50), [Method5Name] TEXT(50), [ShRangeType] TEXT(5), [Sh0TableBox] DOUBLE,
    [Sh1TableBox] DOUBLE, [Sh2TableBox] DOUBLE, [Sh3TableBox] DOUBLE, [Sh4TableBox] DOUBLE,
    [Sh5TableBox] DOUBLE, [Sh6TableBox] DOUBLE, [Sh7TableBox] DOUBLE, [Sh8TableBox] DOUBLE,
    [Sh9TableBox] DOUBLE, [Sh10TableBox] DOUBLE, [UPS0] YESNO, [UPS1] YESNO, [UPS2] YESNO, [UPS3] YESNO,
    [UPS4] YESNO, [UPS5] YESNO, [USPS0] YESNO, [USPS1] YESNO, [USPS2] YESNO, [USPS3] YESNO, [USPS4] YESNO,
    [USPS5] YESNO, [FEDEX0] YESNO, [FEDEX1] YESNO, [PAC] YESNO, [SEDEX] YESNO, [SEDEX10] YESNO,
    [SEDEXCobrar] YESNO, [SEDEXHOJE] YESNO, [eSEDEX] YESNO, [MALOTE] YESNO
);

CREATE TABLE [SocialNetwork] (
    [SocialNetworkID] INT PRIMARY KEY, [FB_Enable] YESNO, [FB_LayoutStyle] TEXT(50),
    [FB_VerbDisplay] TEXT(50), [FB_ColorScheme] TEXT(50), [TW_Enable] YESNO, [TW_via] TEXT(50),
    [TW_text] TEXT(50), [TW_related] TEXT(50), [TW_count] TEXT(50), [txt_extra0] TEXT(50),
    [txt_extra1] TEXT(50), [txt_extra2] TEXT(50), [txt_extra3] TEXT(50), [txt_extra4] TEXT(50),
    [txt_extra5] TEXT(50), [txt_extra6] TEXT(50), [txt_extra7] TEXT(50), [txt_extra8] TEXT(50),
    [txt_extra9] TEXT(50), [boo_extra0] YESNO, [boo_extra1] YESNO, [boo_extra2] YESNO, [boo_extra3] YESNO,
    [boo_extra4] YESNO, [FB_Width] TEXT(50), [FB_ShowFaces] YESNO, [FB_Font] TEXT(50)
);

-- Products with the category each is listed in (one row per CatExt link).
CREATE VIEW [QueryProCatExt] AS
    SELECT [Products].*, [CatExt].[CategoryID]
    FROM [Products] INNER JOIN [CatExt] ON [Products].[ID] = [CatExt].[ProductID];

-- Each related-product link with the related product's columns (RelKey owns the link).
CREATE VIEW [QueryRelated] AS
    SELECT [Related].[RelatedID], [Related].[RelKey], [Related].[ProKey], [Products].*
    FROM [Related] INNER JOIN [Products] ON [Related].[ProKey] = [Products].[ID];

-- The single settings rows the forms read without a count check; the order form (SendType,
-- FieldSendInfo) as GeneralInformation writes it for its default gateway (SetFenmeRiaGateway).
INSERT INTO [General] ([GeneralID]) VALUES (1);
UPDATE [General] SET
    [CompanyName] = '', [Address] = '', [City] = '', [State] = '', [Zip] = '', [Country] = '',
    [Phone] = '', [Fax] = '', [Email] = '', [BackupEmail] = '', [Payment] = '',
    [TaxName1] = 'Tax 1', [TaxName2] = 'Tax 2', [TaxName3] = 'Tax 3',
    [Tax1Shipping] = 0, [Tax2Shipping] = 0, [Tax3Shipping] = 0,
    [ItemsPerScreen] = 12, [ItemsRow] = 3, [LogoImage] = 'blank.gif', [PriceChange] = 0,
    [PriceChangeType] = '', [ToolbarPosition] = 'Top', [HightToolbar] = 25, [OrderBy] = '2',
    [DispSearch] = 1, [DispBlend] = 0, [DomainName] = '', [UserFTP] = '', [Password] = '',
    [SiteFTP] = '', [PathFTP] = '', [ImageControl] = 0, [ImagesWidth] = 100, [ImagesHeigth] = 100,
    [MenuWidth] = 150, [CurrencyType] = '$', [ConfirmationEmail] = '', [Keywords] = '',
    [Encrypted] = 0, [PassEncrypt] = 0, [SendType] = 1,
    [FieldItems] = 'Description', [FieldTotal] = 'SubTotal', [FieldFreight] = 'Freight',
    [FieldSalesTax] = 'Tax', [FieldTotalOrder] = 'Amount', [FieldPayType] = 'Type',
    [FieldOrder] = 'Order', [FieldConfirmation] = 'Confirmation', [FieldSendInfo] = '<form action=''https://www.fenmeria.biz/scspro/order_form/sslorder.asp'' target=''_blank'' method=''post'' name=''Send'' OnSubmit=''if (CheckField()) return true; else return false;''>' || char(13, 10) ||
        '<input type=''hidden'' name=''SendType'' value=''1''>' || char(13, 10),
    [SingleLine] = 0, [DisplayTotalOrder] = 1, [PayPal] = '', [EnablePayPal] = 0,
    [PayPalCurrency] = 'USD', [EnablePayOptions] = 1, [CreditCardField] = 0,
    [GroupName1] = '', [GroupName2] = '', [GroupName3] = '', [GroupName4] = '',
    [PriceGroupA] = 0, [PriceGroupB] = 0, [PriceGroupC] = 0, [PriceGroupD] = 0,
    [QtyGroupA] = 0, [QtyGroupB] = 0, [QtyGroupC] = 0, [QtyGroupD] = 0,
    [Discount] = 0, [DiscountType] = 'Use % Discount',
    [Coupon1Name] = '', [Coupon2Name] = '', [Coupon3Name] = '',
    [Price1Group] = 0, [Price2Group] = 0, [Price3Group] = 0,
    [Coup1Number] = 0, [Coup2Number] = 0, [Coup3Number] = 0,
    [Coupon] = 0, [CouponType] = 'Use % Coupon', [CouponCheckOut] = '', [MiniOrder] = 0,
    [BasketType] = '1', [CGIVAL] = 0, [CGIUSA] = 0, [EnableInventory] = 0;

INSERT INTO [Shipping] ([ShippingID]) VALUES (1);
UPDATE [Shipping] SET
    [TypeShipping] = 0, [HandlingFee] = 0,
    [Min0Method] = 0, [Min1Method] = 0, [Min2Method] = 0, [Min3Method] = 0, [Min4Method] = 0, [Min5Method] = 0,
    [Max0Method] = 0, [Max1Method] = 0, [Max2Method] = 0, [Max3Method] = 0, [Max4Method] = 0, [Max5Method] = 0,
    [Free0Method] = 0, [Free1Method] = 0, [Free2Method] = 0, [Free3Method] = 0, [Free4Method] = 0,
    [Free5Method] = 0, [Enable2Method] = 0, [Enable3Method] = 0, [Enable4Method] = 0, [Enable5Method] = 0,
    [Method1Name] = 'UPS Ground', [Method2Name] = '', [Method3Name] = '', [Method4Name] = '',
    [Method5Name] = '', [ShRangeType] = '0',
    [Sh0TableBox] = 0, [Sh1TableBox] = 0, [Sh2TableBox] = 0, [Sh3TableBox] = 0, [Sh4TableBox] = 0,
    [Sh5TableBox] = 0, [Sh6TableBox] = 0, [Sh7TableBox] = 0, [Sh8TableBox] = 0, [Sh9TableBox] = 0,
    [Sh10TableBox] = 0, [UPS0] = 0, [UPS1] = 0, [UPS2] = 0, [UPS3] = 0, [UPS4] = 0, [UPS5] = 0,
    [USPS0] = 0, [USPS1] = 0, [USPS2] = 0, [USPS3] = 0, [USPS4] = 0, [USPS5] = 0, [FEDEX0] = 0,
    [FEDEX1] = 0, [PAC] = 0, [SEDEX] = 0, [SEDEX10] = 0, [SEDEXCobrar] = 0, [SEDEXHOJE] = 0,
    [eSEDEX] = 0, [MALOTE] = 0;

INSERT INTO [AddOn] VALUES (1, 0, '', 0, 0, 0, 0, '', 'ASP Script', '', '', '', 0, '', '');

INSERT INTO [FormFields] VALUES (1,
    'Extra Field 1', 'Extra Field 2', 'Extra Field 3', 'Extra Field 4',
    'Extra Field 5', 'Extra Field 6', 'Extra Field 7', 'Extra Field 8',
    20, 20, 20, 20, 20, 20, 20, 20,
    0, 0, 0, 0, 0, 0, 0, 0);

-- Per chat service (Msn, Aol, Goo, Sky, Yah): Enable, ID, 1Chat-4Chat.
INSERT INTO [Chats] VALUES (1,
    0, '', 0, 0, 0, 0,  0, '', 0, 0, 0, 0,  0, '', 0, 0, 0, 0,  0, '', 0, 0, 0, 0,  0, '', 0, 0, 0, 0);

-- The four quantity discounts and three coupons that settings and the old-version import fill in.
INSERT INTO [Discounts] VALUES (1, 'D1', 'Discount', 'Discount 1', 0, 0, '', 0);
INSERT INTO [Discounts] VALUES (2, 'D2', 'Discount', 'Discount 2', 0, 0, '', 0);
INSERT INTO [Discounts] VALUES (3, 'D3', 'Discount', 'Discount 3', 0, 0, '', 0);
INSERT INTO [Discounts] VALUES (4, 'D4', 'Discount', 'Discount 4', 0, 0, '', 0);
INSERT INTO [Discounts] VALUES (5, 'C1', 'Coupon', 'Coupon 1', 0, 0, '', 0);
INSERT INTO [Discounts] VALUES (6, 'C2', 'Coupon', 'Coupon 2', 0, 0, '', 0);
INSERT INTO [Discounts] VALUES (7, 'C3', 'Coupon', 'Coupon 3', 0, 0, '', 0);
