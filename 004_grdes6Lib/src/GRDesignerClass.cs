namespace grdes6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security.Permissions;

    /// <summary>
    /// ComImport with this Guid makes construction create the COM class with that CLSID.
    /// ClassInterface((short) 0) is ClassInterfaceType.None and TypeLibType((short) 2) is the
    /// FCanCreate flag. The ComSourceInterfaces string is a null-separated, double-null-terminated
    /// list that names the single event interface.
    /// </summary>
    [ComImport, ClassInterface((short) 0), Guid("6EDD80CB-9F08-4C71-B406-479E5CB80FCE"), ComSourceInterfaces("grdes6Lib._IGRDesignerEvents\0\0"), TypeLibType((short) 2)]
    public class GRDesignerClass : IGRDesigner, GRDesigner, _IGRDesignerEvents_Event
    {
        /// <summary>
        /// Every DispId in this class equals the one on the IGRDesigner member of the same name;
        /// here both use 200. The report argument crosses to the native side as an IDispatch
        /// pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(200)]
        public virtual extern void _Fire_SubReportRequestData([In, MarshalAs(UnmanagedType.IDispatch)] object pReport);
        /// <summary>
        /// Takes one GRDesignerOption per call; SetOptionValue at 0x47 takes the same enum plus a
        /// bool.
        /// </summary>
        [DispId(70), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool GetOptionValue([In, ComAliasName("grdes6Lib.GRDesignerOption")] GRDesignerOption Option);
        /// <summary>
        /// Same pattern as the option pair, but keyed by GRPropertyCategory and paired with
        /// SetPublishedValue at 0x4b.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4a)]
        public virtual extern bool GetPublishedValue([In, ComAliasName("grdes6Lib.GRPropertyCategory")] GRPropertyCategory PropertyCategory);
        /// <summary>
        /// The native BSTR result is converted by the marshaller into a managed string.
        /// </summary>
        [DispId(80), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetObjectFontName();
        [DispId(0x52), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern double GetObjectFontPoint();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x54)]
        public virtual extern bool GetObjectFontBold();
        [DispId(0x5f), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool GetObjectFontItalic();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60)]
        public virtual extern bool GetObjectFontUnderline();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x61)]
        public virtual extern bool GetObjectFontStrikethrough();
        /// <summary>
        /// ComAliasName records that the returned int is a GRSelectionObjectType, so callers get
        /// the enum directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6b)]
        [return: ComAliasName("grdes6Lib.GRSelectionObjectType")]
        public virtual extern GRSelectionObjectType GetObjectType();
        /// <summary>
        /// Takes the same GRDesignerAction type that DoAction runs and that the BeforeDoAction
        /// event reports.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x38)]
        public virtual extern bool IsActionEnabled([In, ComAliasName("grdes6Lib.GRDesignerAction")] GRDesignerAction Action);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x39)]
        public virtual extern bool IsInsertControlEnabled();
        [DispId(0x58), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsSetObjectFontEnabled();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x5c)]
        public virtual extern bool IsSetObjectForeColorEnabled();
        [DispId(0x5d), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool IsSetObjectBackColorEnabled();
        [DispId(0x37), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DoAction([In, ComAliasName("grdes6Lib.GRDesignerAction")] GRDesignerAction Action);
        [DispId(0x36), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CancelInsertControl();
        [DispId(0x34), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Reload();
        /// <summary>
        /// ControlType is a plain int, not an enum, so no range is enforced on this side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x35)]
        public virtual extern void PrepareInsertControl([In] int ControlType);
        /// <summary>
        /// Same int ControlType as PrepareInsertControl, plus a DefaultValues string passed as a
        /// BSTR.
        /// </summary>
        [DispId(0x3a), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PrepareInsertControl2([In] int ControlType, [In, MarshalAs(UnmanagedType.BStr)] string DefaultValues);
        [DispId(0x47), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetOptionValue([In, ComAliasName("grdes6Lib.GRDesignerOption")] GRDesignerOption Option, [In] bool newVal);
        [DispId(0x4b), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetPublishedValue([In, ComAliasName("grdes6Lib.GRPropertyCategory")] GRPropertyCategory PropertyCategory, [In] bool newVal);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4e)]
        public virtual extern void ShowClassProperty([In, MarshalAs(UnmanagedType.BStr)] string ClassName, [In] bool IsShow);
        [DispId(0x4f), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ShowOneProperty([In, MarshalAs(UnmanagedType.BStr)] string ClassName, [In, MarshalAs(UnmanagedType.BStr)] string PropertyName, [In] bool IsShow);
        [DispId(0x51), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetObjectFontName([In, MarshalAs(UnmanagedType.BStr)] string FontName);
        [DispId(0x53), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetObjectFontPoint([In] double FontPoint);
        /// <summary>
        /// OLE_COLOR packs an RGB value as 0x00BBGGRR, so pure red is 0x000000FF and pure blue is
        /// 0x00FF0000.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(90)]
        public virtual extern void SetObjectForeColor([In, ComAliasName("stdole.OLE_COLOR")] uint FontColor);
        [DispId(0x5b), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetObjectBackColor([In, ComAliasName("stdole.OLE_COLOR")] uint BackColor);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x48)]
        public virtual extern void EnableAllOptions();
        [DispId(0x49), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DisableAllOptions();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4c)]
        public virtual extern void EnableAllPublished();
        [DispId(0x4d), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DisableAllPublished();
        /// <summary>
        /// Takes an int Index; GetObjectCount (DispId 0x6a) reports how many objects there are.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6c)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetObjectName([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x65)]
        public virtual extern int GetObjectTextAlign();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x69)]
        public virtual extern int GetObjectTextOrientation();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6a)]
        public virtual extern int GetObjectCount();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x33)]
        public virtual extern void Post();
        [DispId(0x41), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void UpdateLanguage();
        [DispId(0x42), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void UpdateUI();
    }
}
