/*
 * Exposes a COM print-viewer object to .NET: the ComImport class has no managed method bodies, so
 * each extern call is forwarded by the runtime to the COM object registered under the class Guid.
 * Every method carries a DispId, 50 through 76 in sequence, identifying it for dispatch-based
 * calls. Events come from the _IGRPrintViewerEvents source interface, which the class surfaces
 * through _IGRPrintViewerEvents_Event. Toolbar, option and navigation calls take the enums defined
 * alongside, such as GRToolControlType and GRPrintViewerOption.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace gregn6Lib;

/// <summary>
/// ClassInterfaceType.None means no class interface is generated, so members are reached through
/// IGRPrintViewer and GRPrintViewer; FCanCreate marks the class creatable, so new can instantiate
/// it.
/// </summary>
[ComImport]
[Guid("44CBB5DE-5AFB-4C3D-8F3F-0F70CA5372AD")]
[ClassInterface(ClassInterfaceType.None)]
[ComSourceInterfaces(typeof(_IGRPrintViewerEvents))]
[TypeLibType(TypeLibTypeFlags.FCanCreate)]
public class GRPrintViewerClass : IGRPrintViewer, GRPrintViewer, _IGRPrintViewerEvents_Event
{
	/// <summary>
	/// InternalCall with extern means no body exists in .NET; the runtime sends the call across to
	/// the COM object.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(50)]
	public virtual extern void NextPage();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(51)]
	public virtual extern void PriorPage();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(52)]
	public virtual extern void FirstPage();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(53)]
	public virtual extern void LastPage();

	/// <summary>
	/// ShowPrintDialog chooses whether the print dialog appears before printing.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(54)]
	public virtual extern void Print([In] bool ShowPrintDialog);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(55)]
	public virtual extern void Refresh();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(56)]
	public virtual extern void Start();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(57)]
	public virtual extern void Stop();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(58)]
	public virtual extern void ZoomToHeight();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(59)]
	public virtual extern void ZoomIn();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(60)]
	public virtual extern void ZoomOut();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(61)]
	public virtual extern void ZoomToFit();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(62)]
	public virtual extern void ZoomToWidth();

	/// <summary>
	/// Takes the same GRToolControlType numbers that RemoveToolbarControl and DoToolbarCommand
	/// accept, so one value names the same command in all three.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(63)]
	public virtual extern void AddToolbarControl([In][ComAliasName("gregn6Lib.GRToolControlType")] GRToolControlType ControlType);

	/// <summary>
	/// Both strings are marshaled as COM BSTRs; BtnID is passed through as a plain int.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(64)]
	public virtual extern void AddToolbarCustomButton([In] int BtnID, [In][MarshalAs(UnmanagedType.BStr)] string BtnFileName, [In][MarshalAs(UnmanagedType.BStr)] string TooltipText);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(65)]
	public virtual extern void RemoveToolbarControl([In][ComAliasName("gregn6Lib.GRToolControlType")] GRToolControlType ControlType);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(66)]
	public virtual extern void ResetToolbarContent();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(67)]
	public virtual extern void UpdateToolbar();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(68)]
	public virtual extern bool LoadFromDocumentFile([In][MarshalAs(UnmanagedType.BStr)] string FileName);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(69)]
	public virtual extern void QuickRefresh();

	/// <summary>
	/// Seven bools set the search mode, direction, starting point and whether a dialog or message
	/// is shown; the bool result comes back from the COM call.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(70)]
	public virtual extern bool Search([In][MarshalAs(UnmanagedType.BStr)] string Text, [In] bool CaseSensitive, [In] bool WholeWord, [In] bool ToUp, [In] bool FromSelection, [In] bool ShowDlg, [In] bool ShowMsg);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(71)]
	public virtual extern bool SearchAgain([In] bool ShowMsg);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(72)]
	public virtual extern void DoToolbarCommand([In][ComAliasName("gregn6Lib.GRToolControlType")] GRToolControlType ControlType);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(73)]
	public virtual extern void UpdateLanguage();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(74)]
	public virtual extern void UpdateUI();

	/// <summary>
	/// Reads one bool setting keyed by GRPrintViewerOption; SetOptionValue below writes the same
	/// key.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(75)]
	public virtual extern bool GetOptionValue([In][ComAliasName("gregn6Lib.GRPrintViewerOption")] GRPrintViewerOption Option);

	/// <summary>
	/// Option must be a GRPrintViewerOption such as grpvoShowContentMenu, and newVal is its new
	/// bool value.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(76)]
	public virtual extern void SetOptionValue([In][ComAliasName("gregn6Lib.GRPrintViewerOption")] GRPrintViewerOption Option, [In] bool newVal);
}
