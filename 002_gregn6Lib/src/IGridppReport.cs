/*
 * Declares the managed view of a COM report object, so .NET code can call it through a runtime
 * callable wrapper. Casting a COM object to this interface makes the runtime query for the GUID
 * below. Each call is marshalled into a native call: strings travel as BSTRs, objects as IDispatch
 * pointers or VARIANTs, and bools by the COM default of VARIANT_BOOL. The members cover looking up
 * report parts by name, adding and deleting sections, printing, exporting, and loading or saving
 * the report and its data from files, URLs, strings, variants and memory. No member uses
 * PreserveSig, so a failed HRESULT surfaces as an exception rather than as a return value.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The GUID must match the one the COM object answers to, or casts to this interface fail with
    /// InvalidCastException.
    /// </summary>
    [ComImport()]
    [Guid("4FA44042-1421-46DE-9ACA-A44753FF06C6")]
    [TypeLibType(((short)(4288)))]
    public interface IGridppReport : IGRObject
    {
        /// <summary>
        /// The argument is marshalled as an IDispatch pointer, so any COM-visible object can be
        /// passed; how it is applied is left to the COM object.
        /// </summary>
        [DispId(1003)]
        void Assign([In()] [MarshalAs(UnmanagedType.IDispatch)] object @Object);
        
        /// <summary>
        /// Every member whose name starts with an underscore, plus get__SystemImage, carries this
        /// same TypeLibFunc value; they must stay in place, because removing one would shift the
        /// slots of everything declared after it.
        /// </summary>
        [DispId(1000)]
        [TypeLibFunc(((short)(64)))]
        void _ObjSave();
        
        [DispId(1001)]
        [TypeLibFunc(((short)(64)))]
        void _ObjLoad();
        
        [DispId(200)]
        void About();
        
        /// <summary>
        /// Each lookup by name sends Name as a BSTR and wraps the returned interface pointer; what
        /// comes back for a name that matches nothing is decided by the COM object.
        /// </summary>
        [DispId(201)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRControl ControlByName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        [DispId(202)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRColumn ColumnByName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        [DispId(203)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRField FieldByName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        [DispId(204)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRField FieldByDBName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        [DispId(205)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRParameter ParameterByName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// Starts the walk over controls; FindNextControl moves on from the position this call
        /// sets. Its id, 206, sits between those of its neighbours.
        /// </summary>
        [DispId(206)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRControl FindFirstControl();
        
        /// <summary>
        /// FindNextControl takes no argument, so the walk position can only live in the COM object,
        /// and two walks over the same report cannot advance independently.
        /// </summary>
        [DispId(207)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRControl FindNextControl();
        
        [DispId(210)]
        double PixelsToUnit([In()] int Pixels);
        
        /// <summary>
        /// UnitToPixels returns an int while PixelsToUnit returns a double, so a round trip can
        /// lose the fractional part; PixelsToUnit(UnitToPixels(x)) need not equal x.
        /// </summary>
        [DispId(211)]
        int UnitToPixels([In()] double UnitValue);
        
        [DispId(213)]
        double SystemVarValue([In()] [ComAliasName("gregn6Lib.GRSystemVarType")] GRSystemVarType SystemVar);
        
        /// <summary>
        /// Adds GroupIndex to the arguments of SystemVarValue; both hand the variable back as a
        /// double.
        /// </summary>
        [DispId(214)]
        double SystemVarValue2([In()] [ComAliasName("gregn6Lib.GRSystemVarType")] GRSystemVarType SystemVar, [In()] int GroupIndex);
        
        [DispId(220)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRParameter AddParameter([In()] [MarshalAs(UnmanagedType.BStr)] string Name, [In()] [ComAliasName("gregn6Lib.GRParameterDataType")] GRParameterDataType DataType);
        
        [DispId(221)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRDetailGrid InsertDetailGrid();
        
        [DispId(222)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRPageHeader InsertPageHeader();
        
        [DispId(223)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRPageFooter InsertPageFooter();
        
        [DispId(226)]
        void Clear();
        
        [DispId(227)]
        void DeleteDetailGrid();
        
        [DispId(228)]
        void DeletePageHeader();
        
        [DispId(229)]
        void DeletePageFooter();
        
        [DispId(250)]
        void Print([In()] bool ShowPrintDialog);
        
        [DispId(251)]
        void PrintEx([In()] [ComAliasName("gregn6Lib.GRPrintGenerateStyle")] GRPrintGenerateStyle GenerateStyle, [In()] bool ShowPrintDialog);
        
        [DispId(252)]
        void PrintPreview([In()] bool ShowModal);
        
        [DispId(253)]
        void PrintPreviewEx([In()] [ComAliasName("gregn6Lib.GRPrintGenerateStyle")] GRPrintGenerateStyle GenerateStyle, [In()] bool ShowModal, [In()] bool MaximizeWindow);
        
        /// <summary>
        /// BeginLoopPrint returns a bool that callers can test before going on, unlike LoopPrint
        /// and EndLoopPrint; a COM failure still throws instead.
        /// </summary>
        [DispId(255)]
        bool BeginLoopPrint([In()] [ComAliasName("gregn6Lib.GRPrintGenerateStyle")] GRPrintGenerateStyle GenerateStyle, [In()] bool ShowPrintDialog);
        
        [DispId(256)]
        void EndLoopPrint();
        
        [DispId(257)]
        void LoopPrint();
        
        [DispId(258)]
        void AbortPrint();
        
        [DispId(260)]
        bool ExportDirect([In()] [ComAliasName("gregn6Lib.GRExportType")] GRExportType ExportType, [In()] [MarshalAs(UnmanagedType.BStr)] string FileName, [In()] bool ShowOptionDlg, [In()] bool DoneOpen);
        
        [DispId(261)]
        void AbortExport();
        
        [DispId(264)]
        void GenerateDocumentFile([In()] [MarshalAs(UnmanagedType.BStr)] string FileName);
        
        [DispId(265)]
        void ForceNewPage();
        
        [DispId(266)]
        void Design([In()] bool ShowModal, [In()] bool MaximizeWindow);
        
        [DispId(270)]
        bool LoadFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string FileName);
        
        [DispId(271)]
        bool SaveToFile([In()] [MarshalAs(UnmanagedType.BStr)] string FileName);
        
        [DispId(276)]
        bool LoadFromURL([In()] [MarshalAs(UnmanagedType.BStr)] string URL);
        
        [DispId(277)]
        bool SaveToURL([In()] [MarshalAs(UnmanagedType.BStr)] string URL);
        
        [DispId(272)]
        bool LoadFromStr([In()] [MarshalAs(UnmanagedType.BStr)] string data);
        
        [DispId(273)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SaveToStr();
        
        /// <summary>
        /// Buf travels as a VARIANT, so a managed byte array arrives as a SAFEARRAY; SaveToVariant
        /// returns its VARIANT unwrapped into a managed object.
        /// </summary>
        [DispId(274)]
        bool LoadFromVariant([In()] [MarshalAs(UnmanagedType.Struct)] object Buf);
        
        [DispId(275)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SaveToVariant();
        
        [DispId(278)]
        bool LoadDataFromURL([In()] [MarshalAs(UnmanagedType.BStr)] string URL);

        [DispId(281)]
        bool LoadDataFromURLEx([In()] [MarshalAs(UnmanagedType.BStr)] string DataURL, [In()] [MarshalAs(UnmanagedType.BStr)] string DataParam);

        [DispId(283)]
        bool LoadDataFromXML([In()][MarshalAs(UnmanagedType.BStr)]string XMLData);
        
        [DispId(280)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExtractXMLFromURL([In()] [MarshalAs(UnmanagedType.BStr)] string URL);
        
        /// <summary>
        /// DataParam has a C# default, so callers may omit it and the compiler fills it in at the
        /// call site; the COM side cannot tell that apart from an explicit argument.
        /// </summary>
        [DispId(282)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ExtractXMLFromURLEx([In()] [MarshalAs(UnmanagedType.BStr)] string DataURL, [In()] [MarshalAs(UnmanagedType.BStr)] string DataParam = "");
        
        [DispId(279)]
        void LoadBackImageFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string PathFile);
        
        [DispId(284)]
        void LoadWatermarkFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string PathFile);
        
        [DispId(285)]
        void PrepareLoadData();
        
        [DispId(286)]
        void CancelLoadData();
        
        /// <summary>
        /// pData is a reference to the first byte of a managed buffer, pinned for the call, and
        /// ByteCount is the only length the native side receives. For a 4096-byte array, pass ref
        /// buf[0] and 4096. An empty array throws IndexOutOfRangeException at buf[0] before any
        /// call is made.
        /// </summary>
        [DispId(290)]
        bool LoadFromMemory([In()] ref byte pData, [In()] int ByteCount);
        
        /// <summary>
        /// The bool is the return value; both results come back through out parameters. ppData is a
        /// 32-bit int aliased as OLE_HANDLE, not a managed array, so this call copies no bytes into
        /// managed memory.
        /// </summary>
        [DispId(291)]
        bool SaveToMemory([ComAliasName("stdole.OLE_HANDLE")] out int ppData, out int pBytesCount);
        
        /// <summary>
        /// Follows the same buffer rule as LoadFromMemory: a ref to the first byte plus a count;
        /// the watermark variant below works the same way.
        /// </summary>
        [DispId(292)]
        void LoadBackImageFromMemory([In()] ref byte pBuffer, [In()] int BytesCount);
        
        [DispId(293)]
        void LoadWatermarkFromMemory([In()] ref byte pBuffer, [In()] int BytesCount);
        
        [DispId(301)]
        bool Register([In()] [MarshalAs(UnmanagedType.BStr)] string SerialNo);
        
        [DispId(320)]
        void SharePrintSetupSetOptionEnabled([In()] [ComAliasName("gregn6Lib.GRSharePrintSetupOption")] GRSharePrintSetupOption Option, [In()] bool Enabled);
        
        [DispId(321)]
        void SharePrintSetupEnableAllOptions();
        
        [DispId(322)]
        void SharePrintSetupDisableAllOptions();
        
        [DispId(323)]
        bool SharePrintSetupGetOptionEnabled([In()] [ComAliasName("gregn6Lib.GRSharePrintSetupOption")] GRSharePrintSetupOption Option);
        
        /// <summary>
        /// Index is marshalled as a VARIANT, so this signature does not fix its type;
        /// DeleteReportHeader and DeleteReportFooter take Index the same way.
        /// </summary>
        [DispId(381)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRReportFooter get_ReportFooter([In()] [MarshalAs(UnmanagedType.Struct)] object Index);
        
        [DispId(384)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRReportHeader InsertReportHeader();
        
        [DispId(385)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRReportFooter InsertReportFooter();
        
        [DispId(386)]
        void DeleteReportHeader([In()] [MarshalAs(UnmanagedType.Struct)] object Index);
        
        [DispId(387)]
        void DeleteReportFooter([In()] [MarshalAs(UnmanagedType.Struct)] object Index);
        
        [DispId(388)]
        bool Export([In()] bool DoneOpen);
        
        [DispId(389)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRExportOption PrepareExport([In()] [ComAliasName("gregn6Lib.GRExportType")] GRExportType ExportType);
        
        [DispId(390)]
        void UnprepareExport();
        
        [DispId(391)]
        bool PrepareRecordset();
        
        [DispId(392)]
        void CancelRecordset();
        
        /// <summary>
        /// Returns a 32-bit int aliased as OLE_HANDLE rather than a managed image object.
        /// </summary>
        [DispId(401)]
        [TypeLibFunc(((short)(64)))]
        [return: ComAliasName("stdole.OLE_HANDLE")]
        int get__SystemImage([In()] [ComAliasName("gregn6Lib.GRSystemImage")] GRSystemImage SystemImage);
        
        [DispId(419)]
        [TypeLibFunc(((short)(64)))]
        void _AttachDesigner([In()] [MarshalAs(UnmanagedType.IDispatch)] object pDesigner);
        
        [DispId(410)]
        [TypeLibFunc(((short)(64)))]
        void _ObjSaveBegin();
        
        /// <summary>
        /// Unlike SaveToMemory, the count here is a uint, so a size above int.MaxValue stays
        /// positive.
        /// </summary>
        [DispId(411)]
        [TypeLibFunc(((short)(64)))]
        void _ObjSaveEnd([ComAliasName("stdole.OLE_HANDLE")] out int ppData, out uint pBytesCount);
        
        /// <summary>
        /// Uses the same first-byte reference as LoadFromMemory, but with a uint count.
        /// </summary>
        [DispId(412)]
        [TypeLibFunc(((short)(64)))]
        void _ObjLoadBegin([In()] ref byte pData, [In()] uint BytesCount);
        
        [DispId(413)]
        [TypeLibFunc(((short)(64)))]
        void _ObjLoadEnd();
        
        [DispId(414)]
        [TypeLibFunc(((short)(64)))]
        bool _ObjLoadEof();
        
        /// <summary>
        /// The return type is GridppReport, not IGridppReport; it is marshalled as an interface
        /// pointer.
        /// </summary>
        [DispId(415)]
        [TypeLibFunc(((short)(64)))]
        [return: MarshalAs(UnmanagedType.Interface)]
        GridppReport _CreateProxyReport();
        
        [DispId(416)]
        [TypeLibFunc(((short)(64)))]
        void _DestroyProxyReport();
        
        [DispId(417)]
        [TypeLibFunc(((short)(64)))]
        void _RefreshPrinter();
        
        [DispId(418)]
        [TypeLibFunc(((short)(64)))]
        void _PullData();
        

        /// <summary>
        /// Returns a 32-bit OLE_HANDLE-aliased int, like get__SystemImage.
        /// </summary>
        [DispId(420)]
        [TypeLibFunc(((short)(64)))]
        [return: ComAliasName("stdole.OLE_HANDLE")]
        int _GetMoneyLabelVarHandle();
    }
}
