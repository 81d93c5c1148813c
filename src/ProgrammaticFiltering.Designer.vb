Partial Class ProgrammaticFiltering
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.categoryGroupHeader = New Telerik.Reporting.GroupHeaderSection()
        Me.categoryGroupFooter = New Telerik.Reporting.GroupFooterSection()
        Me.categoryGroup = New Telerik.Reporting.Group()
        Me.subCategoryGroupHeader = New Telerik.Reporting.GroupHeaderSection()
        Me.subCategoryGroupFooter = New Telerik.Reporting.GroupFooterSection()
        Me.subCategoryGroup = New Telerik.Reporting.Group()
        Me.categoryDataTextBox = New Telerik.Reporting.TextBox()
        Me.subCategoryDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.reportNameTextBox = New Telerik.Reporting.TextBox()
        Me.categoryCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.subCategoryCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.productCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.listPriceCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.categoryCaptionTextBox1 = New Telerik.Reporting.TextBox()
        Me.subCategoryCaptionTextBox1 = New Telerik.Reporting.TextBox()
        Me.productCaptionTextBox1 = New Telerik.Reporting.TextBox()
        Me.listPriceCaptionTextBox1 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.productDataTextBox = New Telerik.Reporting.TextBox()
        Me.listPriceDataTextBox = New Telerik.Reporting.TextBox()
        Me.AdventureWorksDataSet = New FilteringDemo.AdventureWorksDataSet()
        Me.AdventureWorksDataSetTableAdapter1 = New FilteringDemo.AdventureWorksDataSetTableAdapters.AdventureWorksDataSetTableAdapter()
        CType(Me.AdventureWorksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'categoryGroupHeader
        '
        Me.categoryGroupHeader.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.categoryGroupHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.categoryDataTextBox})
        Me.categoryGroupHeader.Name = "categoryGroupHeader"
        '
        'categoryGroupFooter
        '
        Me.categoryGroupFooter.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.categoryGroupFooter.Name = "categoryGroupFooter"
        '
        'categoryGroup
        '
        Me.categoryGroup.GroupFooter = Me.categoryGroupFooter
        Me.categoryGroup.GroupHeader = Me.categoryGroupHeader
        Me.categoryGroup.Grouping.AddRange(New Telerik.Reporting.Data.Grouping() {New Telerik.Reporting.Data.Grouping("=Fields.Category")})
        '
        'subCategoryGroupHeader
        '
        Me.subCategoryGroupHeader.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.subCategoryGroupHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.subCategoryDataTextBox})
        Me.subCategoryGroupHeader.Name = "subCategoryGroupHeader"
        '
        'subCategoryGroupFooter
        '
        Me.subCategoryGroupFooter.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.subCategoryGroupFooter.Name = "subCategoryGroupFooter"
        '
        'subCategoryGroup
        '
        Me.subCategoryGroup.GroupFooter = Me.subCategoryGroupFooter
        Me.subCategoryGroup.GroupHeader = Me.subCategoryGroupHeader
        Me.subCategoryGroup.Grouping.AddRange(New Telerik.Reporting.Data.Grouping() {New Telerik.Reporting.Data.Grouping("=Fields.SubCategory")})
        '
        'categoryDataTextBox
        '
        Me.categoryDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.categoryDataTextBox.Name = "categoryDataTextBox"
        Me.categoryDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5885416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.categoryDataTextBox.StyleName = "Data"
        Me.categoryDataTextBox.Value = "=Fields.Category"
        '
        'subCategoryDataTextBox
        '
        Me.subCategoryDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.6302083730697632R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.subCategoryDataTextBox.Name = "subCategoryDataTextBox"
        Me.subCategoryDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5885416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.subCategoryDataTextBox.StyleName = "Data"
        Me.subCategoryDataTextBox.Value = "=Fields.SubCategory"
        '
        'pageHeader
        '
        Me.pageHeader.Height = New Telerik.Reporting.Drawing.Unit(0.4625000059604645R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.reportNameTextBox, Me.categoryCaptionTextBox, Me.subCategoryCaptionTextBox, Me.productCaptionTextBox, Me.listPriceCaptionTextBox})
        Me.pageHeader.Name = "pageHeader"
        Me.pageHeader.PrintOnFirstPage = False
        '
        'reportNameTextBox
        '
        Me.reportNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.reportNameTextBox.Name = "reportNameTextBox"
        Me.reportNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.416666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.reportNameTextBox.StyleName = "PageInfo"
        Me.reportNameTextBox.Value = "Filtering"
        '
        'categoryCaptionTextBox
        '
        Me.categoryCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.24166667461395264R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.categoryCaptionTextBox.Name = "categoryCaptionTextBox"
        Me.categoryCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5885416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.categoryCaptionTextBox.StyleName = "Caption"
        Me.categoryCaptionTextBox.Value = "Category"
        '
        'subCategoryCaptionTextBox
        '
        Me.subCategoryCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.6302083730697632R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.24166667461395264R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.subCategoryCaptionTextBox.Name = "subCategoryCaptionTextBox"
        Me.subCategoryCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5885416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.subCategoryCaptionTextBox.StyleName = "Caption"
        Me.subCategoryCaptionTextBox.Value = "SubCategory"
        '
        'productCaptionTextBox
        '
        Me.productCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.2395832538604736R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.24166667461395264R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.productCaptionTextBox.Name = "productCaptionTextBox"
        Me.productCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5885416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.productCaptionTextBox.StyleName = "Caption"
        Me.productCaptionTextBox.Value = "Product"
        '
        'listPriceCaptionTextBox
        '
        Me.listPriceCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.848958492279053R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.24166667461395264R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.listPriceCaptionTextBox.Name = "listPriceCaptionTextBox"
        Me.listPriceCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5885416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.listPriceCaptionTextBox.StyleName = "Caption"
        Me.listPriceCaptionTextBox.Value = "ListPrice"
        '
        'pageFooter
        '
        Me.pageFooter.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.currentTimeTextBox, Me.pageInfoTextBox})
        Me.pageFooter.Name = "pageFooter"
        '
        'currentTimeTextBox
        '
        Me.currentTimeTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.currentTimeTextBox.Name = "currentTimeTextBox"
        Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.1979167461395264R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=NOW()"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.2395832538604736R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.1979167461395264R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber + ' of ' + PageCount"
        '
        'reportHeader
        '
        Me.reportHeader.Height = New Telerik.Reporting.Drawing.Unit(1.0291666984558105R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.categoryCaptionTextBox1, Me.subCategoryCaptionTextBox1, Me.productCaptionTextBox1, Me.listPriceCaptionTextBox1})
        Me.reportHeader.Name = "reportHeader"
        '
        'titleTextBox
        '
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.458333492279053R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.7874999642372131R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "Filtering"
        '
        'categoryCaptionTextBox1
        '
        Me.categoryCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8083333373069763R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.categoryCaptionTextBox1.Name = "categoryCaptionTextBox1"
        Me.categoryCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5885416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.categoryCaptionTextBox1.StyleName = "Caption"
        Me.categoryCaptionTextBox1.Value = "Category"
        '
        'subCategoryCaptionTextBox1
        '
        Me.subCategoryCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.6302083730697632R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8083333373069763R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.subCategoryCaptionTextBox1.Name = "subCategoryCaptionTextBox1"
        Me.subCategoryCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5885416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.subCategoryCaptionTextBox1.StyleName = "Caption"
        Me.subCategoryCaptionTextBox1.Value = "SubCategory"
        '
        'productCaptionTextBox1
        '
        Me.productCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.2395832538604736R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8083333373069763R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.productCaptionTextBox1.Name = "productCaptionTextBox1"
        Me.productCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5885416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.productCaptionTextBox1.StyleName = "Caption"
        Me.productCaptionTextBox1.Value = "Product"
        '
        'listPriceCaptionTextBox1
        '
        Me.listPriceCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.848958492279053R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8083333373069763R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.listPriceCaptionTextBox1.Name = "listPriceCaptionTextBox1"
        Me.listPriceCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5885416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.listPriceCaptionTextBox1.StyleName = "Caption"
        Me.listPriceCaptionTextBox1.Value = "ListPrice"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.productDataTextBox, Me.listPriceDataTextBox})
        Me.detail.Name = "detail"
        '
        'productDataTextBox
        '
        Me.productDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.2395832538604736R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.productDataTextBox.Name = "productDataTextBox"
        Me.productDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5885416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.productDataTextBox.StyleName = "Data"
        Me.productDataTextBox.Value = "=Fields.Product"
        '
        'listPriceDataTextBox
        '
        Me.listPriceDataTextBox.Format = "{0:#.00}"
        Me.listPriceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.848958492279053R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.listPriceDataTextBox.Name = "listPriceDataTextBox"
        Me.listPriceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5885416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.listPriceDataTextBox.StyleName = "Data"
        Me.listPriceDataTextBox.Value = "=Fields.ListPrice"
        '
        'AdventureWorksDataSet
        '
        Me.AdventureWorksDataSet.DataSetName = "AdventureWorksDataSet"
        Me.AdventureWorksDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AdventureWorksDataSetTableAdapter1
        '
        Me.AdventureWorksDataSetTableAdapter1.ClearBeforeFill = True
        '
        'ProgrammaticFiltering
        '
        Me.DataSource = Me.AdventureWorksDataSet
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.categoryGroup, Me.subCategoryGroup})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.categoryGroupHeader, Me.categoryGroupFooter, Me.subCategoryGroupHeader, Me.subCategoryGroupFooter, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.detail})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(1R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(1R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(1R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(1R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule1.Style.Color = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        styleRule1.Style.Font.Name = "Lucida Sans"
        styleRule1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(20R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule1.Style.Font.Style = System.Drawing.FontStyle.Regular
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        styleRule2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        styleRule2.Style.Color = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(102, Byte), Integer))
        styleRule2.Style.Font.Name = "Book Antiqua"
        styleRule2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule2.Style.Font.Style = System.Drawing.FontStyle.Regular
        styleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        styleRule3.Style.Font.Name = "Book Antiqua"
        styleRule3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule3.Style.Font.Style = System.Drawing.FontStyle.Regular
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule4.Style.Color = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        styleRule4.Style.Font.Name = "Book Antiqua"
        styleRule4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule4.Style.Font.Style = System.Drawing.FontStyle.Regular
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule3, styleRule4})
        Me.Width = New Telerik.Reporting.Drawing.Unit(6.458333492279053R, Telerik.Reporting.Drawing.UnitType.Inch)
        CType(Me.AdventureWorksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents categoryGroupHeader As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents categoryDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents categoryGroupFooter As Telerik.Reporting.GroupFooterSection
    Friend WithEvents categoryGroup As Telerik.Reporting.Group
    Friend WithEvents subCategoryGroupHeader As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents subCategoryDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents subCategoryGroupFooter As Telerik.Reporting.GroupFooterSection
    Friend WithEvents subCategoryGroup As Telerik.Reporting.Group
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents reportNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents categoryCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents subCategoryCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents productCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents listPriceCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents categoryCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents subCategoryCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents productCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents listPriceCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents productDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents listPriceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents AdventureWorksDataSet As FilteringDemo.AdventureWorksDataSet
    Friend WithEvents AdventureWorksDataSetTableAdapter1 As FilteringDemo.AdventureWorksDataSetTableAdapters.AdventureWorksDataSetTableAdapter

End Class
