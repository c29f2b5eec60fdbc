namespace gregn6Lib
{
    /// <summary>
    /// 打印输出类型
    /// </summary>
    public enum tagGRPrintType
    {
        /// <summary>
        /// 输出表格
        /// </summary>
        grptForm = 1,
        /// <summary>
        /// 输出明细
        /// </summary>
        grptContent = 2,
    }

    /// <summary>
    /// 打印预览模式
    /// </summary>
    public enum tagGRPrintViewMode
    {
        /// <summary>
        /// 连续页
        /// </summary>
        grpvmContinuousPage = 1,
        /// <summary>
        /// 单页
        /// </summary>
        grpvmSinglePage = 2,
        /// <summary>
        /// 多页
        /// </summary>
        grpvmMultiPage = 3,
    }

    /// <summary>
    /// 打印预览配置选项
    /// </summary>
    public enum tagGRPrintViewerOption
    {
        /// <summary>
        /// The two options are distinct bits, 1 and 2. Both together give the value 3 without
        /// clashing with either single option.
        /// </summary>
        grpvoShowContentMenu = 1,
        /// <summary>
        /// Use the next power of two, 4, for any added option, so combinations stay distinct.
        /// </summary>
        grpvoDblClickSwitchViewMode = 2,
    }


    /// <summary>
    /// 重复格式
    /// </summary>
    public enum tagGRRepeatStyle
    {
        /// <summary>
        /// 无重复
        /// </summary>
        grrsNone = 1,
        /// <summary>
        /// 在每页重复
        /// </summary>
        grrsOnPage = 2,
        /// <summary>
        /// 在每页的每栏重复
        /// </summary>
        grrsOnPageColumn = 4,
        /// <summary>
        /// 在分组头重复
        /// </summary>
        grrsOnGroupHeader = 8,
        /// <summary>
        /// 在分组头及每页重复
        /// </summary>
        grrsOnGroupHeaderPage = 10,
    }

    /// <summary>
    /// 报表显示模式
    /// </summary>
    public enum tagGRReportDisplayMode
    {
        /// <summary>
        /// 屏幕显示模式
        /// </summary>
        grrdmScreenView = 1,
        /// <summary>
        /// 打印输出模式
        /// </summary>
        grrdmPrintGenerate = 2,
        /// <summary>
        /// 闲置模式
        /// </summary>
        grrdmIdle = 3,
    }

    /// <summary>
    /// 脚本语言类型
    /// </summary>
    public enum tagGRScriptType
    {
        /// <summary>
        /// The script language codes are the component's fixed numbers. Renumbering them would
        /// change which language a stored or passed value selects.
        /// </summary>
        grstJScript = 1,
        grstVBScript = 2,
    }

    /// <summary>
    /// 报表节区类型
    /// </summary>
    public enum tagGRSectionType
    {
        /// <summary>
        /// 页面表头
        /// </summary>
        grstPageHeader = 1,
        /// <summary>
        /// 报表页首
        /// </summary>
        grstReportHeader = 2,
        /// <summary>
        /// 报表页尾
        /// </summary>
        grstReportFooter = 3,
        /// <summary>
        /// 页面页尾
        /// </summary>
        grstPageFooter = 4,
        /// <summary>
        /// 报表栏头
        /// </summary>
        grstColumnTitle = 5,
        /// <summary>
        /// 报表栏身
        /// </summary>
        grstColumnContent = 6,
        /// <summary>
        /// 分组头
        /// </summary>
        grstGroupHeader = 7,
        /// <summary>
        /// 分组尾
        /// </summary>
        grstGroupFooter = 8,
    }

    /// <summary>
    /// 形状类型
    /// </summary>
    public enum tagGRShapeBoxType
    {
        /// <summary>
        /// 圆型
        /// </summary>
        grsbtCircle = 1,
        /// <summary>
        /// 椭圆型
        /// </summary>
        grsbtEllipse = 2,
        /// <summary>
        /// 矩型
        /// </summary>
        grsbtRectangle = 3,
        /// <summary>
        /// 圆边矩型
        /// </summary>
        grsbtRoundRect = 4,
        /// <summary>
        /// 圆四角
        /// </summary>
        grsbtRoundSquare = 5,
        /// <summary>
        /// 正方型
        /// </summary>
        grsbtSquare = 6,
        /// <summary>
        /// 直线
        /// </summary>
        grsbtLine = 7,
    }

    /// <summary>
    /// 页面设置共享选项
    /// </summary>
    public enum tagGRSharePrintSetupOption
    {
        /// <summary>
        /// Each shared page setup item is a separate bit, so several items are shared by OR-ing
        /// them. Margin plus orientation is 1 | 4 = 5, and sharing every item is 1 + 2 + 4 + 8 + 16
        /// = 31.
        /// </summary>
        grspsoPaperMargin = 1,
        grspsoPaperKind = 2,
        grspsoPaperOrientation = 4,
        grspsoPaperSource = 8,
        /// <summary>
        /// This is the highest bit in use. A new item would need the next power of two, 32, so it
        /// does not overlap an existing one.
        /// </summary>
        grspsoSelectedPrinter = 16,
    }

    /// <summary>
    /// 页数
    /// </summary>
    public enum tagGRSheetPages
    {
        /// <summary>
        /// 1页
        /// </summary>
        grsp1Pages = 1,
        /// <summary>
        /// 2页
        /// </summary>
        grsp2Pages = 2,
        /// <summary>
        /// 4页
        /// </summary>
        grsp4Pages = 4,
        /// <summary>
        /// 6页
        /// </summary>
        grsp6Pages = 6,
        /// <summary>
        /// 8页
        /// </summary>
        grsp8Pages = 8,
        /// <summary>
        /// 16页
        /// </summary>
        grsp16Pages = 16,
    }

    /// <summary>
    /// 移位模式
    /// </summary>
    public enum tagGRShiftMode
    {
        /// <summary>
        /// 不移动
        /// </summary>
        grsmNever = 0,
        /// <summary>
        /// 总是移动
        /// </summary>
        grsmAlways = 1,
        /// <summary>
        /// 当内容被覆盖时移
        /// </summary>
        grsmWhenOverLapped = 2,
    }

    /// <summary>
    /// Each key or mouse state is its own power of two, so states combine with bitwise OR. Shift
    /// together with Ctrl is 1 | 4 = 5, and all seven states together are 127.
    /// </summary>
    public enum tagGRShiftState
    {
        /// <summary>
        /// Modifier keys take the low three bits: Shift 1, Alt 2, Ctrl 4.
        /// </summary>
        grssShift = 1,
        grssAlt = 2,
        grssCtrl = 4,
        /// <summary>
        /// Mouse buttons take the next three bits: left 8, right 16, middle 32. A left click with
        /// Shift held is 8 | 1 = 9.
        /// </summary>
        grssLeft = 8,
        grssRight = 16,
        grssMiddle = 32,
        /// <summary>
        /// The double-click bit 64 is added on top of a button bit. A left double click is 8 | 64 =
        /// 72.
        /// </summary>
        grssDouble = 64,
    }

    /// <summary>
    /// 存储格式
    /// </summary>
    public enum tagGRStorageFormat
    {
        /// <summary>
        /// 以文本格式保存
        /// </summary>
        grsfText = 1,
        /// <summary>
        /// 以二进制格式保存
        /// </summary>
        grsfBinary = 2,
        /// <summary>
        /// 以二进制的Base64编码格式保存
        /// </summary>
        grsfBinBase64 = 3,
        /// <summary>
        /// 以XML格式保存
        /// </summary>
        grsfXML = 4,
    }

    /// <summary>
    /// 字符串对齐方式
    /// </summary>
    public enum tagGRStringAlignment
    {
        /// <summary>
        /// 靠近对齐
        /// </summary>
        grsaNear = 1,
        /// <summary>
        /// 居中对齐
        /// </summary>
        grsaCenter = 2,
        /// <summary>
        /// 远端对齐
        /// </summary>
        grsaFar = 3,
    }

    /// <summary>
    /// 数据汇总方法
    /// </summary>
    public enum tagGRSummaryFun
    {
        /// <summary>
        /// Summary codes are passed to the component by number. The order here is the component's
        /// numbering, not an order of importance, so new codes are appended and existing ones are
        /// never renumbered.
        /// </summary>
        grsfSum = 1,
        grsfAvg = 2,
        grsfCount = 3,
        grsfMin = 4,
        grsfMax = 5,
        /// <summary>
        /// Var and VarP, and StdDev and StdDevP, are separate codes. Choosing the other one of a
        /// pair changes the result for the same data.
        /// </summary>
        grsfVar = 6,
        grsfVarP = 7,
        grsfStdDev = 8,
        grsfStdDevP = 9,
        grsfAveDev = 10,
        grsfDevSq = 11,
        /// <summary>
        /// 统计空白项的数目
        /// </summary>
        grsfCountBlank = 12,
        /// <summary>
        /// 返回非空值数目
        /// </summary>
        grsfCountA = 13,
        /// <summary>
        /// 返回不重复值的数目
        /// </summary>
        grsfDistinct = 14,
        /// <summary>
        /// 返回包含数字、文本和逻辑值计算的平均值
        /// </summary>
        grsfAvgA = 15,
        /// <summary>
        /// These two codes sit between AvgA and StrMin in the numbering. Their values must stay 16
        /// and 17 so that the later codes keep their positions.
        /// </summary>
        grsfMinN = 16,
        grsfMaxN = 17,
        /// <summary>
        /// 返回最小字符串值
        /// </summary>
        grsfStrMin = 18,
        /// <summary>
        /// 返回最大字符串值
        /// </summary>
        grsfStrMax = 19,
        /// <summary>
        /// Codes 20 to 25 are the A forms of the variance and deviation codes. Each has its own
        /// number distinct from its plain counterpart, for example Var 6 against VarA 20.
        /// </summary>
        grsfVarA = 20,
        grsfVarPA = 21,
        grsfStdDevA = 22,
        grsfStdDevPA = 23,
        grsfAveDevA = 24,
        grsfDevSqA = 25,
        /// <summary>
        /// Code 26 comes just before the two accumulating sums, 27 and 28. The sequence has no gaps
        /// from 1 to 28.
        /// </summary>
        grsfSumAbs = 26,
        /// <summary>
        /// 累计求和
        /// </summary>
        grsfSumAcc = 27,
        /// <summary>
        /// 按组求和，跨组累计
        /// </summary>
        grsfGroupSumAcc = 28,
    }


    /// <summary>
    /// 系统图像定义
    /// </summary>
    public enum tagGRSystemImage
    {
        /// <summary>
        /// 已被选中
        /// </summary>
        grsiChecked = -1,
        /// <summary>
        /// 未被选中
        /// </summary>
        grsiUnchecked = -2,
        /// <summary>
        /// 三维选中
        /// </summary>
        grsi3DChecked = -3,
        /// <summary>
        /// 三维未选中
        /// </summary>
        grsi3DUnchecked = -4,
        /// <summary>
        /// 肯定形
        /// </summary>
        grsiAffirm = -5,
        /// <summary>
        /// 否定形
        /// </summary>
        grsiNegative = -6,
        /// <summary>
        /// 向下箭头
        /// </summary>
        grsiArrowDown = -7,
        /// <summary>
        /// 向上箭头
        /// </summary>
        grsiArrowUp = -8,
    }

    /// <summary>
    /// 系统变量类型
    /// </summary>
    public enum tagGRSystemVarType
    {
        /// <summary>
        /// 当前日期时间
        /// </summary>
        grsvCurrentDateTime = 1,
        /// <summary>
        /// 页计数
        /// </summary>
        grsvPageCount = 2,
        /// <summary>
        /// 页码
        /// </summary>
        grsvPageNumber = 3,
        /// <summary>
        /// 记录号
        /// </summary>
        grsvRecordNo = 4,
        /// <summary>
        /// 行编号
        /// </summary>
        grsvRowNo = 8,
        /// <summary>
        /// 记录总数
        /// </summary>
        grsvRecordCount = 19,
        /// <summary>
        /// 组编号
        /// </summary>
        grsvGroupNo = 20,
        /// <summary>
        /// 组总数
        /// </summary>
        grsvGroupCount = 21,
        /// <summary>
        /// 当前组内行号
        /// </summary>
        grsvGroupRowNo = 22,
        /// <summary>
        /// 当前组内总行数
        /// </summary>
        grsvGroupRowCount = 23,
        /// <summary>
        /// 当前组内页码
        /// </summary>
        grsvGroupPageNo = 24,
        /// <summary>
        /// 当前组内总页数
        /// </summary>
        grsvGroupPageCount = 25,
        /// <summary>
        /// 当前组内序列号
        /// </summary>
        grsvGroupOrderNo = 9,
        /// <summary>
        /// 第一组行号
        /// </summary>
        grsvGroup1RowNo = 5,
        /// <summary>
        /// 第二组行号
        /// </summary>
        grsvGroup2RowNo = 6,
        /// <summary>
        /// 第三组行号
        /// </summary>
        grsvGroup3RowNo = 7,
        /// <summary>
        /// 第一组页号
        /// </summary>
        grsvGroup1PageNumber = 10,
        /// <summary>
        /// 第二组页号
        /// </summary>
        grsvGroup2PageNumber = 11,
        /// <summary>
        /// 第三组页号
        /// </summary>
        grsvGroup3PageNumber = 12,
        /// <summary>
        /// 第一组总页数
        /// </summary>
        grsvGroup1PageCount = 13,
        /// <summary>
        /// 第二组总页数
        /// </summary>
        grsvGroup2PageCount = 14,
        /// <summary>
        /// 第三组总页数
        /// </summary>
        grsvGroup3PageCount = 15,
        /// <summary>
        /// 第一组序列号
        /// </summary>
        grsvGroup1OrderNo = 16,
        /// <summary>
        /// 第二组序列号
        /// </summary>
        grsvGroup2OrderNo = 17,
        /// <summary>
        /// 第三组序列号
        /// </summary>
        grsvGroup3OrderNo = 18,
    }

    /// <summary>
    /// The values are not sequential, because each one encodes a vertical and a horizontal position
    /// as bits. See the justify codes below for the layout.
    /// </summary>
    public enum tagGRTextAlign
    {
        /// <summary>
        /// Horizontal part for the top row: left 1, center 2, right 4, each added to the top bit
        /// 16.
        /// </summary>
        grtaTopLeft = 17,
        grtaTopCenter = 18,
        grtaTopRight = 20,
        /// <summary>
        /// Each alignment code is a vertical bit plus a horizontal bit. Top is 16, middle is 32 and
        /// bottom is 64, and left is 1, center is 2 and right is 4. So TopLeft is 16 + 1 = 17 and
        /// BottomRight is 64 + 4 = 68. The justify codes use 128 in place of a horizontal bit:
        /// TopJustiy is 128 + 16 = 144, MiddleJustiy is 128 + 32 = 160 and BottomJustiy is 128 + 64
        /// = 192. A new code has to follow the same bit layout, or it will decode to a different
        /// position.
        /// </summary>
        grtaTopJustiy = 144,
        /// <summary>
        /// Bottom row: the bottom bit 64 plus the same horizontal bits, so 65, 66 and 68.
        /// </summary>
        grtaBottomLeft = 65,
        grtaBottomCenter = 66,
        grtaBottomRight = 68,
        grtaBottomJustiy = 192,
        /// <summary>
        /// Middle row: the middle bit 32 plus the same horizontal bits, so 33, 34 and 36.
        /// </summary>
        grtaMiddleLeft = 33,
        grtaMiddleCenter = 34,
        grtaMiddleRight = 36,
        grtaMiddleJustiy = 160,
    }

    /// <summary>
    /// 文本文件编码模式
    /// </summary>
    public enum tagGRTextEncodeMode
    {
        /// <summary>
        /// 多字节编码
        /// </summary>
        grtemAnsi = 1,
        /// <summary>
        /// UTF-8编码
        /// </summary>
        grtemUTF8 = 2,
        /// <summary>
        /// UNICODE编码
        /// </summary>
        grtemUnicode = 3,
    }

    /// <summary>
    /// 文字方向
    /// </summary>
    public enum tagGRTextOrientation
    {
        /// <summary>
        /// 默认方向
        /// </summary>
        grtoDefault = 0,
        /// <summary>
        /// 从上向下，从左至右
        /// </summary>
        grtoU2DL2R0 = 5,
        /// <summary>
        /// 从下向上，从左至右
        /// </summary>
        grtoD2UL2R1 = 22,
        /// <summary>
        /// 从上向下，从右至左
        /// </summary>
        grtoU2DR2L0 = 9,
        /// <summary>
        /// 从上向下，从右至左
        /// </summary>
        grtoU2DR2L1 = 25,
        /// <summary>
        /// 倒置
        /// </summary>
        grtoInvert = 58,
        /// <summary>
        /// 从左至右，从下至上
        /// </summary>
        grtoL2RD2U0 = 38,
        /// <summary>
        /// 从左至右，从下至上
        /// </summary>
        grtoL2RD2U1 = 54,
    }

    /// <summary>
    /// 工具条按钮控制单元
    /// </summary>
    public enum tagGRToolControlType
    {
        /// <summary>
        /// 分隔线
        /// </summary>
        grtctSep = 1,
        /// <summary>
        /// 打印
        /// </summary>
        grtctPrint = 2,
        /// <summary>
        /// 页面设置
        /// </summary>
        grtctPageSetup = 3,
        /// <summary>
        /// 打印机设置
        /// </summary>
        grtctPrinterSetup = 4,
        /// <summary>
        /// 输出格式
        /// </summary>
        grtctExport = 5,
        /// <summary>
        /// 邮件发送
        /// </summary>
        grtctMail = 6,
        /// <summary>
        /// 保存文档
        /// </summary>
        grtctSaveDocument = 7,
        /// <summary>
        /// 连续页
        /// </summary>
        grtctContinuousPage = 8,
        /// <summary>
        /// 单页
        /// </summary>
        grtctSinglePage = 9,
        /// <summary>
        /// 多页
        /// </summary>
        grtctMultiPage = 10,
        /// <summary>
        /// 放大
        /// </summary>
        grtctZoomIn = 11,
        /// <summary>
        /// 缩小
        /// </summary>
        grtctZoomOut = 12,
        /// <summary>
        /// 显示放大比例
        /// </summary>
        grtctZoomPercent = 13,
        /// <summary>
        /// 前一页
        /// </summary>
        grtctPriorPage = 14,
        /// <summary>
        /// 后一页
        /// </summary>
        grtctNextPage = 15,
        /// <summary>
        /// 第一页
        /// </summary>
        grtctFirstPage = 16,
        /// <summary>
        /// 最后页
        /// </summary>
        grtctLastPage = 17,
        /// <summary>
        /// 显示当前页码
        /// </summary>
        grtctCurPageNo = 18,
        /// <summary>
        /// 关闭
        /// </summary>
        grtctClose = 19,
        /// <summary>
        /// 剪切内容
        /// </summary>
        grtctClip = 20,
        /// <summary>
        /// 刷新
        /// </summary>
        grtctRefresh = 21,
        /// <summary>
        /// 书签
        /// </summary>
        grtctBookmark = 22,
        /// <summary>
        /// 查找输入框
        /// </summary>
        grtctFindTextBox = 30,
        /// <summary>
        /// 查找按钮
        /// </summary>
        grtctFind = 31,
        /// <summary>
        /// 查找下一个按钮
        /// </summary>
        grtctFindAgain = 32,
        /// <summary>
        /// 进阶查找按钮
        /// </summary>
        grtctFindDlg = 33,
        /// <summary>
        /// (独立)生成Excel文件输出
        /// </summary>
        grtctExportXLS = 50,
        /// <summary>
        /// (独立)生成TXT文本文件输出
        /// </summary>
        grtctExportTXT = 51,
        /// <summary>
        /// (独立)生成HTML文件输出
        /// </summary>
        grtctExportHTM = 52,
        /// <summary>
        /// (独立)生成RTF文件输出
        /// </summary>
        grtctExportRTF = 53,
        /// <summary>
        /// (独立)生成PDF文件输出
        /// </summary>
        grtctExportPDF = 54,
        /// <summary>
        /// (独立)生成CSV文件输出
        /// </summary>
        grtctExportCSV = 55,
        /// <summary>
        /// (独立)生成BMP/JPG/GIF文件输出
        /// </summary>
        grtctExportIMG = 56,
        /// <summary>
        /// (独立)生成Excel按钮
        /// </summary>
        grtctExportXLSBtn = 60,
        /// <summary>
        /// (独立)生成PDF按钮
        /// </summary>
        grtctExportPDFBtn = 61,
        /// <summary>
        /// (独立)发送Excel文件邮件
        /// </summary>
        grtctMailXLS = 65,
        /// <summary>
        /// (独立)发送TXT文本文件邮件
        /// </summary>
        grtctMailTXT = 66,
        /// <summary>
        /// (独立)发送HTML文件邮件
        /// </summary>
        grtctMailHTM = 67,
        /// <summary>
        /// (独立)发送RTF文件邮件
        /// </summary>
        grtctMailRTF = 68,
        /// <summary>
        /// (独立)发送PDF文件邮件
        /// </summary>
        grtctMailPDF = 69,
        /// <summary>
        /// (独立)发送CSV文件邮件
        /// </summary>
        grtctMailCSV = 70,
        /// <summary>
        /// (独立)发送BMP/JPG/GIF文件邮件
        /// </summary>
        grtctMailIMG = 71,
        /// <summary>
        /// (独立)发送报表文档邮件
        /// </summary>
        grtctMailSaveDocument = 72,
    }
    /// <summary>
    /// 单独按钮控制类型
    /// </summary>
    public enum tagGRToolControlType2
    {
        /// <summary>
        /// 分隔线(0X01)
        /// </summary>
        grdtctSep = 1,
        /// <summary>
        /// 打印(0X02)
        /// </summary>
        grdtctPrint = 2,
        /// <summary>
        /// 页面设置(0X03)
        /// </summary>
        grdtctPageSetup = 3,
        /// <summary>
        /// 打印机设置(0X04)
        /// </summary>
        grdtctPrinterSetup = 4,
        /// <summary>
        /// 打印预览(0X28)
        /// </summary>
        grdtctPrintPreview = 40,
        /// <summary>
        /// 表格定位(0X29)
        /// </summary>
        grdtctPostLayout = 41,
        /// <summary>
        /// 在文档中显示虚线(0X2A)
        /// </summary>
        grdtctShowPreviewLine = 42,
        /// <summary>
        /// 查找输入框(0X1E)
        /// </summary>
        grdtctFindTextBox = 30,
        /// <summary>
        /// 查找按钮(0X1F)
        /// </summary>
        grdtctFind = 31,
        /// <summary>
        /// 查找下一个按钮(0X20)
        /// </summary>
        grdtctFindAgain = 32,
        /// <summary>
        /// 进阶查找按钮(0X21)
        /// </summary>
        grdtctFindDlg = 33,
        /// <summary>
        /// 前一页(0X0E)
        /// </summary>
        grdtctPriorPage = 14,
        /// <summary>
        /// 后一页(0X0F)
        /// </summary>
        grdtctNextPage = 15,
        /// <summary>
        /// 第一页(0X10)
        /// </summary>
        grdtctFirstPage = 16,
        /// <summary>
        /// 最后页(0X11)
        /// </summary>
        grdtctLastPage = 17,
        /// <summary>
        /// 显示当前页码(0X12)
        /// </summary>
        grdtctCurPageNo = 18,
        /// <summary>
        /// 分页(0X19)
        /// </summary>
        grdtctDividePage = 25,
        /// <summary>
        /// 剪切内容(0X14)
        /// </summary>
        grdtctClip = 20,
        /// <summary>
        /// 输出格式(0X05)
        /// </summary>
        grdtctExport = 5,
        /// <summary>
        /// 邮件发送(0X06)
        /// </summary>
        grdtctMail = 6,
        /// <summary>
        /// 保存文档(0X07)
        /// </summary>
        grdtctSaveDocument = 7,
        /// <summary>
        /// 关闭(0X13)
        /// </summary>
        grdtctClose = 19,
        /// <summary>
        /// 刷新(0X15)
        /// </summary>
        grdtctRefresh = 21,
        /// <summary>
        /// (独立)生成Excel文件输出(0X32)
        /// </summary>
        grdtctExportXLS = 50,
        /// <summary>
        /// (独立)生成TXT文本文件输出(0X33)
        /// </summary>
        grdtctExportTXT = 51,
        /// <summary>
        /// (独立)生成HTML文件输出(0X34)
        /// </summary>
        grdtctExportHTM = 52,
        /// <summary>
        /// (独立)生成RTF文件输出(0X35)
        /// </summary>
        grdtctExportRTF = 53,
        /// <summary>
        /// (独立)生成PDF文件输出(0X36)
        /// </summary>
        grdtctExportPDF = 54,
        /// <summary>
        /// (独立)生成CSV文件输出(0X37)
        /// </summary>
        grdtctExportCSV = 55,
        /// <summary>
        /// (独立)生成BMP/JPG/GIF文件输出(0X38)
        /// </summary>
        grdtctExportIMG = 56,
        /// <summary>
        /// (独立)生成Excel按钮(0X3C)
        /// </summary>
        grdtctExportXLSBtn = 60,
        /// <summary>
        /// (独立)生成PDF按钮(0X3D)
        /// </summary>
        grdtctExportPDFBtn = 61,
        /// <summary>
        /// (独立)发送Excel文件邮件(0X41)
        /// </summary>
        grdtctMailXLS = 65,
        /// <summary>
        /// (独立)发送TXT文本文件邮件(0X42)
        /// </summary>
        grdtctMailTXT = 66,
        /// <summary>
        /// (独立)发送HTML文件邮件(0X43)
        /// </summary>
        grdtctMailHTM = 67,
        /// <summary>
        /// (独立)发送RTF文件邮件(0X44)
        /// </summary>
        grdtctMailRTF = 68,
        /// <summary>
        /// (独立)发送PDF文件邮件(0X45)
        /// </summary>
        grdtctMailPDF = 69,
        /// <summary>
        /// (独立)发送CSV文件邮件(0X46)
        /// </summary>
        grdtctMailCSV = 70,
        /// <summary>
        /// (独立)发送BMP/JPG/GIF文件邮件(0X47)
        /// </summary>
        grdtctMailIMG = 71,
        /// <summary>
        /// (独立)显示/隐藏列选择(0X50)
        /// </summary>
        grdtctColumnVisible = 80,
    }

    /// <summary>
    /// Measurement unit codes are fixed by the component. A value outside 1 and 2 does not name a
    /// unit here.
    /// </summary>
    public enum tagGRUnit
    {
        /// <summary>
        /// Centimetres are code 1 and inches are code 2. Swapping them would change the scale of
        /// every length given in these units.
        /// </summary>
        grmuCm = 1,
        grmuInch = 2,
    }


    /// <summary>
    /// 边框类型
    /// </summary>
    public enum tagGRViewerBorderStyle
    {
        /// <summary>
        /// Border style codes start at 1, so 0 is not one of these styles. The default value of an
        /// uninitialised enum field is therefore not a defined border.
        /// </summary>
        grvbsFixed3D = 1,
        grvbsFixedSingle = 2,
        /// <summary>
        /// Having no border is its own code, 3, rather than 0, so it has to be set explicitly.
        /// </summary>
        grvbsNone = 3,
    }

}
