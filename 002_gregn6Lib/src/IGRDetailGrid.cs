/*
 * Declares the managed view of a COM dual interface for a detail grid object. Through it .NET code
 * reads and sets the grid's layout, line, color, paging and print-fitting settings, reaches its
 * child objects (column content and title, columns, groups, recordsets, cross-tab, font, border,
 * pens), and adds, finds, moves or clears columns and group titles. No member has a managed body:
 * the interface is ComImport and every accessor and method is InternalCall, so the runtime's COM
 * interop forwards each call to the unmanaged object behind the reference, and a failing HRESULT
 * comes back as an exception. Early-bound calls use the declaration order of members as vtable
 * slot order, so members must not be reordered, inserted or removed, while late-bound callers go
 * through IDispatch and rely only on the DispId numbers. ColumnMoveToEnd and StartNewGroup take
 * their index as a VARIANT, so the caller's boxed value keeps its own type across the boundary.
 */
namespace gregn6Lib
{
    #pragma warning disable CS1591
    
    using System.Runtime.InteropServices;
    using System;
    
    
    /// <summary>
    /// Interface IGRDetailGrid
    /// </summary>
    [ComImport()]
    [Guid("CB11F828-A97B-4BC3-9B7A-9D2DDEB1C229")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IGRDetailGrid : IGRObject
    {
        
        /// <summary>
        /// Property Tag
        /// </summary>
        [DispId(1002)]
        string Tag {
            // Tag, Assign, _ObjSave and _ObjLoad restate IGRObject's members at the top because an
            // imported COM interface does not pick up its base's vtable slots. Their slot order
            // follows this declaration order (ids 1002, 1003, 1000, 1001), not DispId order. The
            // getter's BSTR is copied into a managed string and then freed by the marshaller.
            [DispId(1002)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // The managed string is converted to a fresh BSTR that lives only for the call;
            // passing null sends a null BSTR rather than throwing on the managed side.
            [DispId(1002)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Method Assign
        /// </summary>
        [DispId(1003)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Assign([In()] [MarshalAs(UnmanagedType.IDispatch)] object Object);
        
        /// <summary>
        /// Method _ObjSave
        /// </summary>
        [DispId(1000)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void _ObjSave();
        
        /// <summary>
        /// Method _ObjLoad
        /// </summary>
        [DispId(1001)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void _ObjLoad();
        
        /// <summary>
        /// Property ColumnContent
        /// </summary>
        [DispId(1)]
        IGRColumnContent ColumnContent {
            // There is no setter, so callers change column content through the returned object
            // rather than replace it. The interface pointer arrives wrapped in a runtime callable
            // wrapper typed as IGRColumnContent.
            [DispId(1)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Property ColumnTitle
        /// </summary>
        [DispId(2)]
        IGRColumnTitle ColumnTitle {
            // DispId 2 must match the id the component publishes, because late-bound callers
            // resolve this member by that number, not by its name.
            [DispId(2)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Property Columns
        /// </summary>
        [DispId(3)]
        IGRColumns Columns {
            // Only a getter exists, so the collection object itself cannot be swapped through this
            // interface.
            [DispId(3)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Property Groups
        /// </summary>
        [DispId(4)]
        IGRGroups Groups {
            // As with the other object-valued getters, a null interface pointer from the component
            // arrives as null, so code that chains members onto the result should check it first.
            [DispId(4)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Property Recordset
        /// </summary>
        [DispId(5)]
        IGRRecordset Recordset {
            // Recordset and MasterRecordset share the IGRRecordset type but sit on distinct
            // DispIds 5 and 7, so a late-bound call tells them apart only by id.
            [DispId(5)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Property CrossTab
        /// </summary>
        [DispId(6)]
        IGRCrossTab CrossTab {
            // These declarations link CrossTab and IsCrossTab only by name; nothing here makes
            // reading one depend on the other.
            [DispId(6)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Property MasterRecordset
        /// </summary>
        [DispId(7)]
        IGRRecordset MasterRecordset {
            // A failure HRESULT from the component surfaces as a COMException or a mapped .NET
            // exception, for example ArgumentException for E_INVALIDARG, rather than as a null
            // result.
            [DispId(7)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Property IsCrossTab
        /// </summary>
        [DispId(10)]
        bool IsCrossTab {
            // A bool without MarshalAs crosses a COM interface as VARIANT_BOOL, a 16-bit value
            // where true is -1 and false is 0, and the marshaller converts it both ways.
            [DispId(10)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Setting true sends -1; any non-zero VARIANT_BOOL coming back reads as true on the
            // managed side.
            [DispId(10)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property HasMasterRecordset
        /// </summary>
        [DispId(11)]
        bool HasMasterRecordset {
            // HasMasterRecordset (id 11) and MasterRecordset (id 7) are separate members, and this
            // declaration says nothing about keeping them in step.
            [DispId(11)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The [In] on the value only records direction, since value parameters already travel
            // in-only, so it changes no marshalling.
            [DispId(11)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property RelationFields
        /// </summary>
        [DispId(12)]
        string RelationFields {
            // As far as the interface goes, RelationFields is plain text; the marshaller does not
            // parse or check any field-list syntax inside it.
            [DispId(12)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // A BSTR carries its length as a prefix instead of relying on a terminator, so strings
            // of any length, including embedded null characters, arrive intact.
            [DispId(12)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Property Font
        /// </summary>
        [DispId(15)]
        IGRFont Font {
            // Font, Border and the two pens are exposed as objects, while the scalar border and
            // line settings further down (BorderStyles through RowLineWidth) are separate members
            // with their own ids.
            [DispId(15)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Property Border
        /// </summary>
        [DispId(16)]
        IGRBorder Border {
            // A read-only wrapper getter like Font; the returned IGRBorder is the way to change
            // border details through this property.
            [DispId(16)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Property ColLinePen
        /// </summary>
        [DispId(17)]
        IGRPen ColLinePen {
            // ColLinePen and RowLinePen share the IGRPen type; only DispIds 17 and 18 tell them
            // apart for late binding.
            [DispId(17)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Property RowLinePen
        /// </summary>
        [DispId(18)]
        IGRPen RowLinePen {
            [DispId(18)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Property BackColor
        /// </summary>
        [DispId(20)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BackColor {
            // OLE_COLOR here is only an alias recorded for tools; the value crosses as a plain
            // 32-bit unsigned integer. In RGB form the low byte is red, then green, then blue, so
            // pure red is 0x000000FF and pure blue 0x00FF0000.
            [DispId(20)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            // A high byte of 0x80 marks a system color index instead of RGB, so 0x80000005 carries
            // index 5. Using uint keeps such values free of sign issues, and System.Drawing's
            // ColorTranslator.ToOle produces values in this layout.
            [DispId(20)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        
        /// <summary>
        /// Property ShowColLine
        /// </summary>
        [DispId(21)]
        bool ShowColLine {
            // ShowColLine and ShowRowLine are independent flags on ids 21 and 22, each read and
            // written by its own call.
            [DispId(21)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(21)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property ShowRowLine
        /// </summary>
        [DispId(22)]
        bool ShowRowLine {
            [DispId(22)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(22)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property NewPage
        /// </summary>
        [DispId(30)]
        [ComAliasName("gregn6Lib.GRNewPageStyle")]
        GRNewPageStyle NewPage {
            // Enum-typed properties marshal as their underlying integer, so any integer cast to
            // GRNewPageStyle, even one without a named member, reaches the component unchanged.
            [DispId(30)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: ComAliasName("gregn6Lib.GRNewPageStyle")]
            get;
            // ComAliasName on the value only records the type-library name of the enum for tools;
            // it does not alter the bits passed.
            [DispId(30)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRNewPageStyle")]
            set;
        }
        
        /// <summary>
        /// Property FixCols
        /// </summary>
        [DispId(31)]
        int FixCols {
            // int crosses as a 32-bit signed value, and the declaration sets no range, so negative
            // or very large counts are passed through exactly as given.
            [DispId(31)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(31)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property CenterView
        /// </summary>
        [DispId(32)]
        bool CenterView {
            // CenterView and GrowToBottom are plain flags marshalled as VARIANT_BOOL, like every
            // other bool member here.
            [DispId(32)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(32)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property GrowToBottom
        /// </summary>
        [DispId(33)]
        bool GrowToBottom {
            [DispId(33)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(33)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property BorderPrintType
        /// </summary>
        [DispId(34)]
        [ComAliasName("gregn6Lib.GRPrintType")]
        GRPrintType BorderPrintType {
            // BorderPrintType and GridLinePrintType share the GRPrintType enum yet are separate
            // settings on DispIds 34 and 35.
            [DispId(34)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: ComAliasName("gregn6Lib.GRPrintType")]
            get;
            [DispId(34)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRPrintType")]
            set;
        }
        
        /// <summary>
        /// Property GridLinePrintType
        /// </summary>
        [DispId(35)]
        [ComAliasName("gregn6Lib.GRPrintType")]
        GRPrintType GridLinePrintType {
            [DispId(35)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: ComAliasName("gregn6Lib.GRPrintType")]
            get;
            [DispId(35)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRPrintType")]
            set;
        }
        
        /// <summary>
        /// Property PageColumnDirection
        /// </summary>
        [DispId(36)]
        [ComAliasName("gregn6Lib.GRPageColumnDirection")]
        GRPageColumnDirection PageColumnDirection {
            // The direction crosses as the enum's integer value, like NewPage.
            [DispId(36)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: ComAliasName("gregn6Lib.GRPageColumnDirection")]
            get;
            [DispId(36)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRPageColumnDirection")]
            set;
        }
        
        /// <summary>
        /// Property PageColumnCount
        /// </summary>
        [DispId(37)]
        int PageColumnCount {
            // A PageColumnCount of zero or below is not rejected by the marshaller and reaches the
            // component as is.
            [DispId(37)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(37)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property PageColumnSpacing
        /// </summary>
        [DispId(38)]
        double PageColumnSpacing {
            // Doubles cross as 8-byte IEEE values without conversion, so fractional spacing keeps
            // full precision; NaN and infinity pass over the same way.
            [DispId(38)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(38)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property PageColumnGroupNA
        /// </summary>
        [DispId(39)]
        bool PageColumnGroupNA {
            // PageColumnGroupNA is a flag marshalled as VARIANT_BOOL, so true becomes -1 on the
            // wire.
            [DispId(39)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(39)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property PrintAdaptMethod
        /// </summary>
        [DispId(40)]
        [ComAliasName("gregn6Lib.GRColumnPrintAdaptMethod")]
        GRColumnPrintAdaptMethod PrintAdaptMethod {
            // PrintAdaptMethod selects a GRColumnPrintAdaptMethod value. PrintAdaptRepeat,
            // PrintAdaptFitText, PrintAdaptRFCStep and PrintAdaptTryToOnePage sit on consecutive
            // ids 41 to 44, and the interface enforces no combination among them.
            [DispId(40)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: ComAliasName("gregn6Lib.GRColumnPrintAdaptMethod")]
            get;
            // Any integer cast to GRColumnPrintAdaptMethod is sent unchanged, as with the other
            // enum setters.
            [DispId(40)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRColumnPrintAdaptMethod")]
            set;
        }
        
        /// <summary>
        /// Property PrintAdaptRepeat
        /// </summary>
        [DispId(41)]
        bool PrintAdaptRepeat {
            [DispId(41)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(41)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property PrintAdaptFitText
        /// </summary>
        [DispId(42)]
        bool PrintAdaptFitText {
            [DispId(42)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(42)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property PrintAdaptRFCStep
        /// </summary>
        [DispId(43)]
        int PrintAdaptRFCStep {
            // PrintAdaptRFCStep is a 32-bit int with no bounds declared here.
            [DispId(43)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(43)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property PrintAdaptTryToOnePage
        /// </summary>
        [DispId(44)]
        bool PrintAdaptTryToOnePage {
            [DispId(44)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(44)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property AppendBlankRow
        /// </summary>
        [DispId(50)]
        bool AppendBlankRow {
            // AppendBlankRow and AppendBlankRowAtLast (ids 50 and 51) are written by separate
            // calls; neither setter takes the other's value.
            [DispId(50)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(50)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property AppendBlankRowAtLast
        /// </summary>
        [DispId(51)]
        bool AppendBlankRowAtLast {
            [DispId(51)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(51)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property AppendBlankCol
        /// </summary>
        [DispId(52)]
        bool AppendBlankCol {
            // AppendBlankCol is a separate flag from AppendBlankColWidth, which follows on id 53.
            [DispId(52)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(52)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property AppendBlankColWidth
        /// </summary>
        [DispId(53)]
        double AppendBlankColWidth {
            // The width is a double, and the declaration names no unit, so read the current value
            // back before assuming one.
            [DispId(53)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // DispIds jump from 53 to 60 after this, where the column and group-title methods
            // begin. AddColumn's DataField has no [In], but as a by-value string it marshals
            // in-only, just like Name and Title.
            [DispId(53)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Method AddColumn
        /// </summary>
        [DispId(60)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRColumn AddColumn([In()] [MarshalAs(UnmanagedType.BStr)] string Name, [In()] [MarshalAs(UnmanagedType.BStr)] string Title, [MarshalAs(UnmanagedType.BStr)] string DataField, [In()] double Width);
        
        /// <summary>
        /// Method ClearColumns
        /// </summary>
        [DispId(61)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ClearColumns();
        
        /// <summary>
        /// Method FindGroupTitleCell
        /// </summary>
        [DispId(62)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRColumnTitleCell FindGroupTitleCell([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// Method AddGroupTitle
        /// </summary>
        [DispId(63)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRColumnTitleCell AddGroupTitle([In()] [MarshalAs(UnmanagedType.BStr)] string Name, [In()] [MarshalAs(UnmanagedType.BStr)] string Title);
        
        /// <summary>
        /// Method ClearGroupTitles
        /// </summary>
        [DispId(64)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ClearGroupTitles();
        
        /// <summary>
        /// Method ColumnMoveToEnd
        /// </summary>
        [DispId(65)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColumnMoveToEnd([In()] [MarshalAs(UnmanagedType.Struct)] object ColumnIndex);
        
        /// <summary>
        /// Method ColumnMoveTo
        /// </summary>
        [DispId(66)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ColumnMoveTo([In()] [MarshalAs(UnmanagedType.BStr)] string ColumnName, [In()] [MarshalAs(UnmanagedType.BStr)] string NewGroupTitleCellName, [In()] int NewShowOrderNo);
        
        /// <summary>
        /// Method StartNewGroup
        /// </summary>
        [DispId(67)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartNewGroup([In()] [MarshalAs(UnmanagedType.Struct)] object GroupIndex);
        
        /// <summary>
        /// Method ColumnByShowOrder
        /// </summary>
        [DispId(68)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRColumn ColumnByShowOrder([In()] int OrderNo);
        
        /// <summary>
        /// Property BorderStyles
        /// </summary>
        [DispId(90)]
        [ComAliasName("gregn6Lib.GRBorderStyles")]
        GRBorderStyles BorderStyles {
            // Whatever integer the GRBorderStyles value holds, including OR-ed combinations,
            // crosses unchanged because enums marshal as their underlying type.
            [DispId(90)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: ComAliasName("gregn6Lib.GRBorderStyles")]
            get;
            [DispId(90)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRBorderStyles")]
            set;
        }
        
        /// <summary>
        /// Property BorderWidth
        /// </summary>
        [DispId(91)]
        double BorderWidth {
            // BorderWidth is a double passed without conversion; the interface declares no unit or
            // range.
            [DispId(91)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(91)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property BorderColor
        /// </summary>
        [DispId(92)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BorderColor {
            // Same OLE_COLOR layout as BackColor, so pure green is 0x0000FF00.
            [DispId(92)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(92)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        
        /// <summary>
        /// Property ColLineColor
        /// </summary>
        [DispId(93)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint ColLineColor {
            // The column line color uses the OLE_COLOR layout, so 0x00000000 is black in RGB form.
            [DispId(93)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(93)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        
        /// <summary>
        /// Property ColLineWidth
        /// </summary>
        [DispId(94)]
        double ColLineWidth {
            // ColLineWidth is a double like BorderWidth and RowLineWidth, with ids 91, 94 and 96
            // kept apart for late binding.
            [DispId(94)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [DispId(94)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Property RowLineColor
        /// </summary>
        [DispId(95)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint RowLineColor {
            // RowLineColor mirrors ColLineColor on its own id 95; setting one does not pass a
            // value to the other.
            [DispId(95)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(95)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        
        /// <summary>
        /// Property RowLineWidth
        /// </summary>
        [DispId(96)]
        double RowLineWidth {
            // This is the last member. Adding members after it appends vtable slots at the end,
            // which leaves the slots of all earlier members where they were.
            [DispId(96)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The CS1591 suppression opened above this interface is restored right after it, so
            // missing-XML-comment warnings stay off only for these generated members.
            [DispId(96)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
    }
    #pragma warning restore CS1591
}
