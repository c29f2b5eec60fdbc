/*
 * Declares a managed view of an unmanaged print viewer COM interface, so .NET code can hold a COM
 * object cast to this type and call into it through the runtime's interop layer. No member has a
 * managed body: each call is forwarded to the COM object, which holds all state, so any required
 * call order is set by that object. Methods are tagged with DispId values 50 through 76 for
 * late-bound dispatch.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The Guid is the interface ID the runtime queries for when a COM object is cast to this type,
    /// so changing it makes that cast fail. Because the interface is not declared as
    /// IDispatch-only, the order of the members also fixes the vtable slots for early-bound calls,
    /// so reordering, inserting or removing members would send calls to the wrong native methods.
    /// </summary>
    [ComImport()]
    [Guid("0574ABEB-B0DA-465D-9EB7-286C00F3628F")]
    [TypeLibType(((short)(4288)))]
    public interface IGRPrintViewer
    {
        /// <summary>
        /// InternalCall with Runtime code type means the CLR supplies the call stub, and DispId 50
        /// is the identifier used when this method is invoked through IDispatch.
        /// </summary>
        [DispId(50)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void NextPage();
        
        [DispId(51)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PriorPage();
        
        [DispId(52)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FirstPage();
        
        [DispId(53)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LastPage();
        
        /// <summary>
        /// The single flag is passed in only, and nothing is marshalled back to the caller.
        /// </summary>
        [DispId(54)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Print([In()] bool ShowPrintDialog);
        
        [DispId(55)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Refresh();
        
        [DispId(56)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Start();
        
        [DispId(57)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Stop();
        
        [DispId(58)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ZoomToHeight();
        
        [DispId(59)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ZoomIn();
        
        [DispId(60)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ZoomOut();
        
        [DispId(61)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ZoomToFit();
        
        [DispId(62)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ZoomToWidth();
        
        /// <summary>
        /// ComAliasName records the type-library alias for the enum parameter, while the value
        /// itself crosses as the enum's underlying integer.
        /// </summary>
        [DispId(63)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AddToolbarControl([In()] [ComAliasName("gregn6Lib.GRToolControlType")] GRToolControlType ControlType);
        
        /// <summary>
        /// Both strings are marshalled as BSTRs, and the integer ID is passed by value ahead of
        /// them in this order.
        /// </summary>
        [DispId(64)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AddToolbarCustomButton([In()] int BtnID, [In()] [MarshalAs(UnmanagedType.BStr)] string BtnFileName, [In()] [MarshalAs(UnmanagedType.BStr)] string TooltipText);
        
        [DispId(65)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RemoveToolbarControl([In()] [ComAliasName("gregn6Lib.GRToolControlType")] GRToolControlType ControlType);
        
        [DispId(66)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ResetToolbarContent();
        
        [DispId(67)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void UpdateToolbar();
        
        /// <summary>
        /// PreserveSig is not set, so a failing HRESULT from the COM object is raised as a .NET
        /// exception, and the bool is the method's retval.
        /// </summary>
        [DispId(68)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool LoadFromDocumentFile([In()] [MarshalAs(UnmanagedType.BStr)] string FileName);
        
        [DispId(69)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void QuickRefresh();
        
        /// <summary>
        /// All seven arguments are in-only and positional, so callers must pass the flags in
        /// exactly this order.
        /// </summary>
        [DispId(70)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Search([In()] [MarshalAs(UnmanagedType.BStr)] string Text, [In()] bool CaseSensitive, [In()] bool WholeWord, [In()] bool ToUp, [In()] bool FromSelection, [In()] bool ShowDlg, [In()] bool ShowMsg);
        
        [DispId(71)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SearchAgain([In()] bool ShowMsg);
        
        [DispId(72)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DoToolbarCommand([In()] [ComAliasName("gregn6Lib.GRToolControlType")] GRToolControlType ControlType);
        
        [DispId(73)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void UpdateLanguage();
        
        [DispId(74)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void UpdateUI();
        
        /// <summary>
        /// Each option is read as a single bool keyed by the GRPrintViewerOption value.
        /// </summary>
        [DispId(75)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetOptionValue([In()] [ComAliasName("gregn6Lib.GRPrintViewerOption")] GRPrintViewerOption Option);
        
        /// <summary>
        /// This is the write counterpart of GetOptionValue, taking the same enum key and a bool
        /// value.
        /// </summary>
        [DispId(76)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOptionValue([In()] [ComAliasName("gregn6Lib.GRPrintViewerOption")] GRPrintViewerOption Option, [In()] bool newVal);
    }
}
