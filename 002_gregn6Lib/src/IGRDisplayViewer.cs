/*
 * Declares a managed view of a native report display viewer interface so .NET code can call it
 * directly. No member has a managed body: InternalCall hands each call to the runtime's COM
 * interop, which reaches the native object either through a vtable slot set by declaration order
 * or, late-bound, through the DispId. Strings cross as BSTRs and interface results come back
 * wrapped for managed use. No state is kept on the managed side.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid must match the native interface's IID, or casting a COM object to this interface
    /// fails. TypeLibType 0x10c0 combines the documented FDispatchable, FNonExtensible and FDual
    /// flags, so the interface can be called both through its vtable and through IDispatch.
    /// </summary>
    [Guid("FBA070AB-385F-4988-B7A1-CE6B72799B48"), ComImport, TypeLibType((short) 0x10c0)]
    public interface IGRDisplayViewer
    {
        /// <summary>
        /// Under the dual layout, each method's vtable slot comes from its position in this list.
        /// Inserting, removing or reordering members shifts every later slot, and calls would then
        /// reach the wrong native method. The DispIds here run 20, then 0x15 (21) through 0x1f
        /// (31), mixing decimal and hex.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(20)]
        void QuickRefresh();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x15)]
        void Refresh();
        [DispId(0x16), MethodImpl(MethodImplOptions.InternalCall)]
        void Start();
        [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall)]
        void Stop();
        /// <summary>
        /// The coordinates are passed by value as 32-bit ints. The result crosses as a COM
        /// interface pointer, and the runtime wraps it so the caller can use it. The three FromPos
        /// methods below follow the same shape.
        /// </summary>
        [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRControl GetControlFromPos([In] int xPos, [In] int yPos);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x19)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRSection GetSectionFromPos([In] int xPos, [In] int yPos);
        [DispId(0x1a), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRColumnContentCell GetContentCellFromPos([In] int xPos, [In] int yPos);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1b)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRColumnTitleCell GetTitleCellFromPos([In] int xPos, [In] int yPos);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1c)]
        void PostColumnLayout();
        [DispId(0x1d), MethodImpl(MethodImplOptions.InternalCall)]
        void ResizeColumnToFitPage();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(30)]
        void ResizeColumnToFit();
        [DispId(0x1f), MethodImpl(MethodImplOptions.InternalCall)]
        void ResizeColumnToFitText();
        /// <summary>
        /// DispIds jump from 0x1f (31) to 0x23 (35) here. That gap matters only to late-bound
        /// callers, because vtable order still follows declaration order.
        /// </summary>
        [DispId(0x23), MethodImpl(MethodImplOptions.InternalCall)]
        void NextPage();
        [DispId(0x24), MethodImpl(MethodImplOptions.InternalCall)]
        void PriorPage();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x25)]
        void FirstPage();
        [DispId(0x26), MethodImpl(MethodImplOptions.InternalCall)]
        void LastPage();
        /// <summary>
        /// A bool return with no MarshalAs crosses as a 16-bit VARIANT_BOOL under the COM interop
        /// defaults. The column name goes in as a BSTR, and SetColumnVisible below takes the same
        /// name plus the new value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(40)]
        bool GetColumnVisible([In, MarshalAs(UnmanagedType.BStr)] string ColumnName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x29)]
        void SetColumnVisible([In, MarshalAs(UnmanagedType.BStr)] string ColumnName, [In] bool Visible);
        [DispId(0x2a), MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateColumnView();
        [DispId(0x2b), MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateSelCell();
        [DispId(0x2c), MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateSelRow();
        /// <summary>
        /// The control goes in as an interface pointer taken from the caller's wrapper, so the
        /// caller must already hold an IGRControl obtained from COM.
        /// </summary>
        [DispId(0x2d), MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateControl([In, MarshalAs(UnmanagedType.Interface)] IGRControl pControl);
        [DispId(0x2e), MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateViewer();
        /// <summary>
        /// LockUpdate and UnlockUpdate are separate parameterless calls. Nothing in this interface
        /// pairs them, so any balancing is left to callers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x2f)]
        void LockUpdate();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x30)]
        void UnlockUpdate();
        /// <summary>
        /// The column is chosen by integer index rather than by name, and the marshaler converts
        /// the returned BSTR into a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x31)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetSelRowCellText([In] int ColumnIndex);
        /// <summary>
        /// Each call passes all seven arguments. SearchAgain below takes only ShowMsg, so the text
        /// and match settings are not passed to it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(50)]
        bool Search([In, MarshalAs(UnmanagedType.BStr)] string Text, [In] bool CaseSensitive, [In] bool WholeWord, [In] bool ToUp, [In] bool FromSelection, [In] bool ShowDlg, [In] bool ShowMsg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x33)]
        bool SearchAgain([In] bool ShowMsg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x34)]
        void ShowColumnVisibleDlg();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x35)]
        void UpdateLanguage();
        [DispId(0x36), MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateUI();
        /// <summary>
        /// ComAliasName only records the type-library alias. The enum still crosses as its
        /// underlying integer, so the GRToolControlType2 values must match the native ones.
        /// </summary>
        [DispId(0x37), MethodImpl(MethodImplOptions.InternalCall)]
        void AddToolbarControl([In, ComAliasName("gregn6Lib.GRToolControlType2")] GRToolControlType2 ControlType);
        [DispId(0x38), MethodImpl(MethodImplOptions.InternalCall)]
        void AddToolbarCustomButton([In] int BtnID, [In, MarshalAs(UnmanagedType.BStr)] string BtnFileName, [In, MarshalAs(UnmanagedType.BStr)] string TooltipText);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x39)]
        void RemoveToolbarControl([In, ComAliasName("gregn6Lib.GRToolControlType2")] GRToolControlType2 ControlType);
        [DispId(0x3a), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetToolbarContent();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3b)]
        void UpdateToolbar();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(60)]
        void DoToolbarCommand([In, ComAliasName("gregn6Lib.GRToolControlType2")] GRToolControlType2 ControlType);
        /// <summary>
        /// DispIds jump from 60 to 0x41 (65) at this point. Each option is read and written as a
        /// single bool selected by a GRDisplayViewerOption value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x41)]
        bool GetOptionValue([In, ComAliasName("gregn6Lib.GRDisplayViewerOption")] GRDisplayViewerOption Option);
        [DispId(0x42), MethodImpl(MethodImplOptions.InternalCall)]
        void SetOptionValue([In, ComAliasName("gregn6Lib.GRDisplayViewerOption")] GRDisplayViewerOption Option, [In] bool newVal);
    }
}
