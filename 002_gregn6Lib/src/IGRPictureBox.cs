/*
 * Declares the COM interface that managed code uses to drive a picture-box report control in the
 * native gregn6Lib library. No member has a managed body: each call on an object cast to
 * IGRPictureBox goes through the runtime's COM wrapper to the native object. The members cover
 * three areas: layout and appearance (position, size, padding, colors, border, anchoring, docking,
 * cursor, custom drawing); picture state (alignment, size mode, image index or file, transparency,
 * rotation, the Picture object); and loaders that fill the picture from a file, a binary object, a
 * memory buffer, an OLE picture or a system image. Late-bound callers reach each member by its
 * DispId, and early-bound callers reach it by its vtable slot, which follows the declaration order
 * in this body.
 */
namespace gregn6Lib {
    using System;
    
    
    /// <summary>
    /// ComImport with this Guid makes the runtime treat the interface as an existing COM interface.
    /// A cast from a COM object succeeds only when the native object answers QueryInterface for
    /// this IID, so the Guid must never change. TypeLibType 4288 is the sum of the TypeLibTypeFlags
    /// FDual (64), FNonExtensible (128) and FDispatchable (4096), so callers can use the interface
    /// through its vtable or through IDispatch by DispId.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("C04A6148-7500-41EF-8062-BD89A0A92D40")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface IGRPictureBox : gregn6Lib.IGRControl {
        
        /// <summary>
        /// The runtime lays out this interface's vtable only from the members declared in this
        /// body, not from IGRControl. Inserting, removing or reordering any member shifts the slot
        /// of every member after it and breaks early-bound calls, even when every DispId stays the
        /// same. Tag is a string marshaled as a BSTR in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1002)]
        string Tag {
            // Each accessor repeats its property's DispId, here 1002, so that IDispatch::Invoke
            // reaches the same member for both the property get and the property put. The getter
            // and setter must never carry different ids.
            [System.Runtime.InteropServices.DispIdAttribute(1002)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // [In] makes the value travel only to the native side, with nothing copied back. A
            // null managed string crosses as a null BSTR, and the marshaler allocates a fresh BSTR
            // for any other string.
            [System.Runtime.InteropServices.DispIdAttribute(1002)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Assign marshals its argument as IDispatch. A COM object passes its dispatch pointer, and
        /// a managed object passes a COM-callable wrapper, so the argument must support IDispatch.
        /// What Assign reads from it is decided natively. The signature is not PreserveSig, so a
        /// failing HRESULT surfaces as a managed exception instead of a return code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1003)]
        void Assign([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object Object);
        
        /// <summary>
        /// TypeLibFunc 64 is the FHidden flag. It hides _ObjSave from type-library browsers but
        /// leaves it callable. The method takes no arguments and returns nothing through this
        /// signature, so any state it writes stays on the native side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
        [System.Runtime.InteropServices.DispIdAttribute(1000)]
        void _ObjSave();
        
        /// <summary>
        /// _ObjLoad is hidden like _ObjSave and has DispId 1001. In this body the DispIds run 1002,
        /// 1003, 1000, 1001 and then 1, 2, 3. Declaration order, not DispId value, fixes each
        /// vtable slot.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
        [System.Runtime.InteropServices.DispIdAttribute(1001)]
        void _ObjLoad();
        
        /// <summary>
        /// ControlType has only a getter, so assigning it does not compile. ComAliasName records
        /// the type-library alias of the enum for tools. The value still crosses as the underlying
        /// integer of GRControlType.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRControlType")]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        gregn6Lib.GRControlType ControlType {
            // The return value carries the same alias attribute as the property, so type-library
            // tools see GRControlType on both the property and its accessor.
            [System.Runtime.InteropServices.DispIdAttribute(1)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRControlType")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Font has only a getter, so the font object itself cannot be replaced through this
        /// interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        gregn6Lib.IGRFont Font {
            // UnmanagedType.Interface makes the runtime wrap the returned interface pointer in a
            // runtime callable wrapper typed as IGRFont. Calls on that wrapper go to the native
            // font object.
            [System.Runtime.InteropServices.DispIdAttribute(2)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Parent is typed object and marshaled as IUnknown, so this declaration does not fix the
        /// concrete interface of the result. A caller must cast it to the interface it expects. The
        /// cast succeeds only when the native object answers QueryInterface for that interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        object Parent {
            [System.Runtime.InteropServices.DispIdAttribute(3)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Name is read and written as a BSTR under DispId 4. Unlike Parent and Font, it has a
        /// setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        string Name {
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// OLE_COLOR crosses as a 32-bit unsigned value. In the standard OLE_COLOR layout the low
        /// three bytes hold red, green and blue from low to high, so pure red is 0x000000FF and
        /// pure blue is 0x00FF0000. A System.Drawing.Color needs conversion, for example with
        /// ColorTranslator.ToOle, before assignment.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        uint BackColor {
            [System.Runtime.InteropServices.DispIdAttribute(5)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(5)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// BackStyle takes a GRBackStyle value, which crosses as its underlying integer. It is a
        /// separate property from BackColor, with its own DispId 6.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRBackStyle")]
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        gregn6Lib.GRBackStyle BackStyle {
            [System.Runtime.InteropServices.DispIdAttribute(6)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRBackStyle")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(6)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRBackStyle")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// ForeColor uses the same 32-bit OLE_COLOR layout as BackColor. For example, green is
        /// 0x0000FF00.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        uint ForeColor {
            [System.Runtime.InteropServices.DispIdAttribute(7)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(7)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Border has only a getter and returns the native border object wrapped as IGRBorder. The
        /// BorderWidth, BorderColor and BorderStyles properties below also set border values,
        /// directly on this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        gregn6Lib.IGRBorder Border {
            [System.Runtime.InteropServices.DispIdAttribute(8)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Left, Top, Width and Height are doubles with their own get and put accessors. Setting
        /// all four one at a time makes four native calls, while SetBounds sends four values in a
        /// single call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        double Left {
            [System.Runtime.InteropServices.DispIdAttribute(15)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(15)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Top has DispId 16 and the same double marshaling as Left.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        double Top {
            [System.Runtime.InteropServices.DispIdAttribute(16)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(16)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Width has DispId 17. It is a size rather than an edge, unlike the third parameter of
        /// SetBounds.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        double Width {
            [System.Runtime.InteropServices.DispIdAttribute(17)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(17)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Height has DispId 18. DispId 19 is skipped between Height and PaddingLeft, so the ids
        /// are not contiguous.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        double Height {
            [System.Runtime.InteropServices.DispIdAttribute(18)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(18)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// The four padding properties are int, unlike the double position and size properties, so
        /// this interface cannot express fractional padding. Each padding has its own DispId, 20 to
        /// 23.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        int PaddingLeft {
            [System.Runtime.InteropServices.DispIdAttribute(20)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(20)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// PaddingRight has DispId 21 and takes a whole-number value like the other paddings.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        int PaddingRight {
            [System.Runtime.InteropServices.DispIdAttribute(21)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(21)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// PaddingTop has DispId 22.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        int PaddingTop {
            [System.Runtime.InteropServices.DispIdAttribute(22)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(22)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// PaddingBottom has DispId 23. DispId 24 is skipped before Anchor.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        int PaddingBottom {
            [System.Runtime.InteropServices.DispIdAttribute(23)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(23)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Anchor (DispId 25) and Dock (DispId 26) are separate properties. Setting one does not
        /// change the other through this interface. When both are set, the native side decides how
        /// they combine.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRAnchorStyles")]
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        gregn6Lib.GRAnchorStyles Anchor {
            [System.Runtime.InteropServices.DispIdAttribute(25)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRAnchorStyles")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(25)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRAnchorStyles")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Dock takes a GRDockStyle value, which crosses as its underlying integer.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRDockStyle")]
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        gregn6Lib.GRDockStyle Dock {
            [System.Runtime.InteropServices.DispIdAttribute(26)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRDockStyle")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(26)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRDockStyle")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Center takes a GRCenterStyle value. It is declared apart from Anchor and Dock, with
        /// DispId 27.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRCenterStyle")]
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        gregn6Lib.GRCenterStyle Center {
            [System.Runtime.InteropServices.DispIdAttribute(27)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRCenterStyle")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(27)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRCenterStyle")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// AlignColumn and AlignColumnEx are both BSTR strings with adjacent DispIds 28 and 29 and
        /// identical marshaling. As far as this interface shows, they differ only in id and slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        string AlignColumn {
            [System.Runtime.InteropServices.DispIdAttribute(28)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(28)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// AlignColumnEx is marshaled exactly like AlignColumn, and a null string crosses as a null
        /// BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        string AlignColumnEx {
            [System.Runtime.InteropServices.DispIdAttribute(29)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(29)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// AlignColumnSide takes a GRAlignColumnStyle value and is declared next to the two string
        /// properties, with DispId 30.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRAlignColumnStyle")]
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        gregn6Lib.GRAlignColumnStyle AlignColumnSide {
            [System.Runtime.InteropServices.DispIdAttribute(30)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRAlignColumnStyle")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(30)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRAlignColumnStyle")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// A bool with no MarshalAs in a COM interface method crosses as a VARIANT_BOOL, where true
        /// is -1 and false is 0. The marshaler converts in both directions. The same holds for
        /// Visible and CustomDraw.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(31)]
        bool Locked {
            [System.Runtime.InteropServices.DispIdAttribute(31)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(31)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// ShiftMode takes a GRShiftMode value, which crosses as its underlying integer.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRShiftMode")]
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        gregn6Lib.GRShiftMode ShiftMode {
            [System.Runtime.InteropServices.DispIdAttribute(32)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRShiftMode")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(32)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRShiftMode")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// PrintType takes a GRPrintType value. DispIds 33 and 34 are skipped between ShiftMode and
        /// PrintType.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPrintType")]
        [System.Runtime.InteropServices.DispIdAttribute(35)]
        gregn6Lib.GRPrintType PrintType {
            [System.Runtime.InteropServices.DispIdAttribute(35)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPrintType")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(35)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPrintType")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Visible is a VARIANT_BOOL-marshaled flag with DispId 36.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        bool Visible {
            [System.Runtime.InteropServices.DispIdAttribute(36)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(36)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Cursor selects a GRDisplayCursor value. LoadCursorFile and the hidden _CursorHandle
        /// getter are the other members of this interface that deal with cursors.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRDisplayCursor")]
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        gregn6Lib.GRDisplayCursor Cursor {
            [System.Runtime.InteropServices.DispIdAttribute(37)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRDisplayCursor")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(37)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRDisplayCursor")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// CustomDraw is a flag. CustomDrawScript, _HasCustomDrawScript, DrawDefault and _Draw are
        /// the other members of this interface tied to drawing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(38)]
        bool CustomDraw {
            [System.Runtime.InteropServices.DispIdAttribute(38)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(38)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// HyperlinkText is a BSTR string with DispId 40. DispId 39 is skipped.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(40)]
        string HyperlinkText {
            [System.Runtime.InteropServices.DispIdAttribute(40)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(40)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// CustomDrawScript is a BSTR string with DispId 45. Its text crosses unchanged to the
        /// native side, where it is interpreted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(45)]
        string CustomDrawScript {
            [System.Runtime.InteropServices.DispIdAttribute(45)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(45)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Each As* getter, DispIds 50 through 63, returns an interface pointer wrapped as the
        /// named control interface, and none has a setter. This declaration does not define what
        /// any of them yields for a control of another kind.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(50)]
        gregn6Lib.IGRTextBox AsTextBox {
            [System.Runtime.InteropServices.DispIdAttribute(50)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsChart returns the result wrapped as IGRChart.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(51)]
        gregn6Lib.IGRChart AsChart {
            [System.Runtime.InteropServices.DispIdAttribute(51)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(52)]
        gregn6Lib.IGRStaticBox AsStaticBox {
            [System.Runtime.InteropServices.DispIdAttribute(52)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(53)]
        gregn6Lib.IGRShapeBox AsShapeBox {
            [System.Runtime.InteropServices.DispIdAttribute(53)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(54)]
        gregn6Lib.IGRSystemVarBox AsSystemVarBox {
            [System.Runtime.InteropServices.DispIdAttribute(54)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(55)]
        gregn6Lib.IGRFieldBox AsFieldBox {
            [System.Runtime.InteropServices.DispIdAttribute(55)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(56)]
        gregn6Lib.IGRSummaryBox AsSummaryBox {
            [System.Runtime.InteropServices.DispIdAttribute(56)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsPictureBox returns this same interface type. Code that holds IGRControl or another As*
        /// result can reach the picture-box members through this call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(57)]
        gregn6Lib.IGRPictureBox AsPictureBox {
            [System.Runtime.InteropServices.DispIdAttribute(57)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(58)]
        gregn6Lib.IGRRichTextBox AsRichTextBox {
            [System.Runtime.InteropServices.DispIdAttribute(58)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(59)]
        gregn6Lib.IGRMemoBox AsMemoBox {
            [System.Runtime.InteropServices.DispIdAttribute(59)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(60)]
        gregn6Lib.IGRSubReport AsSubReport {
            [System.Runtime.InteropServices.DispIdAttribute(60)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(61)]
        gregn6Lib.IGRLine AsLine {
            [System.Runtime.InteropServices.DispIdAttribute(61)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(62)]
        gregn6Lib.IGRBarcode AsBarcode {
            [System.Runtime.InteropServices.DispIdAttribute(62)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsFreeGrid, DispId 63, is the last of the As* getters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(63)]
        gregn6Lib.IGRFreeGrid AsFreeGrid {
            [System.Runtime.InteropServices.DispIdAttribute(63)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// SetBounds takes its values in the order Left, Top, Right, Bottom, all as doubles passed
        /// by value. The third and fourth parameters are named Right and Bottom, not Width and
        /// Height as on the properties. For example, SetBounds(1, 2, 5, 4) passes Left 1, Top 2,
        /// Right 5, Bottom 4.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(70)]
        void SetBounds([System.Runtime.InteropServices.In()] double Left, [System.Runtime.InteropServices.In()] double Top, [System.Runtime.InteropServices.In()] double Right, [System.Runtime.InteropServices.In()] double Bottom);
        
        /// <summary>
        /// BringToFront takes no arguments and returns nothing. A failing HRESULT from the native
        /// call surfaces as an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(71)]
        void BringToFront();
        
        /// <summary>
        /// SendToBack has DispId 72 and, like BringToFront, no arguments or result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(72)]
        void SendToBack();
        
        /// <summary>
        /// LoadCursorFile sends the path as a BSTR. If the native side reports failure through the
        /// HRESULT, the runtime throws, so callers that load an uncertain path should expect an
        /// exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(73)]
        void LoadCursorFile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PathFile);
        
        /// <summary>
        /// DrawDefault takes no arguments. Its DispId 74 comes right after LoadCursorFile.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(74)]
        void DrawDefault();
        
        /// <summary>
        /// _RealViewBackColor is read-only and returned in the OLE_COLOR layout.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispIdAttribute(80)]
        uint _RealViewBackColor {
            // The FHidden flag sits on the getter of this property, not on the property itself.
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
            [System.Runtime.InteropServices.DispIdAttribute(80)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// OLE_HANDLE crosses as a 32-bit int, so the handle arrives as a signed number. Managed
        /// code that needs an IntPtr must widen it, for example with new IntPtr(value).
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(81)]
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")]
        int _CursorHandle {
            // The getter is hidden by TypeLibFunc 64 and typed as OLE_HANDLE.
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
            [System.Runtime.InteropServices.DispIdAttribute(81)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// _ControlHandle returns an OLE_HANDLE marshaled as a 32-bit int, the same way
        /// _CursorHandle does.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(82)]
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")]
        int _ControlHandle {
            // The getter is hidden with the same FHidden flag as _CursorHandle.
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
            [System.Runtime.InteropServices.DispIdAttribute(82)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// _HasCustomDrawScript returns void through this signature, so it reports nothing back to
        /// managed code. Unlike the other underscore members, neither it nor _Draw carries the
        /// FHidden flag.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(83)]
        void _HasCustomDrawScript();
        
        /// <summary>
        /// _Draw takes two OLE_HANDLE values, pDrawDevice and pDrawRect, as 32-bit ints passed by
        /// value. A caller that holds a wider handle must narrow it to int before the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(84)]
        void _Draw([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int pDrawDevice, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_HANDLE")] int pDrawRect);
        
        /// <summary>
        /// BorderWidth, BorderColor and BorderStyles use DispIds 90, 91 and 92 and can be set
        /// directly on this interface, alongside the Border getter at DispId 8. BorderWidth is a
        /// double.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(90)]
        double BorderWidth {
            [System.Runtime.InteropServices.DispIdAttribute(90)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(90)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// BorderColor uses the same OLE_COLOR layout as BackColor. For example, black is
        /// 0x00000000.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispIdAttribute(91)]
        uint BorderColor {
            [System.Runtime.InteropServices.DispIdAttribute(91)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(91)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// BorderStyles takes a GRBorderStyles value, which crosses as its underlying integer.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRBorderStyles")]
        [System.Runtime.InteropServices.DispIdAttribute(92)]
        gregn6Lib.GRBorderStyles BorderStyles {
            [System.Runtime.InteropServices.DispIdAttribute(92)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRBorderStyles")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(92)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRBorderStyles")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Alignment takes a GRPictureAlignment value under DispId 101, the first of the
        /// picture-specific ids.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPictureAlignment")]
        [System.Runtime.InteropServices.DispIdAttribute(101)]
        gregn6Lib.GRPictureAlignment Alignment {
            [System.Runtime.InteropServices.DispIdAttribute(101)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPictureAlignment")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(101)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPictureAlignment")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// SizeMode takes a GRPictureSizeMode value under DispId 102.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPictureSizeMode")]
        [System.Runtime.InteropServices.DispIdAttribute(102)]
        gregn6Lib.GRPictureSizeMode SizeMode {
            [System.Runtime.InteropServices.DispIdAttribute(102)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPictureSizeMode")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(102)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPictureSizeMode")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// DataField is a BSTR string under DispId 103. DispId 104 is skipped before ImageIndex.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(103)]
        string DataField {
            [System.Runtime.InteropServices.DispIdAttribute(103)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(103)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// ImageIndex is an int under DispId 105. Any int, including negative numbers, crosses
        /// unchanged; range checking, if any, happens natively.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(105)]
        int ImageIndex {
            [System.Runtime.InteropServices.DispIdAttribute(105)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(105)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// ImageFile is a BSTR string under DispId 106. LoadFromFile is a separate method under
        /// DispId 120 that also takes a path.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(106)]
        string ImageFile {
            [System.Runtime.InteropServices.DispIdAttribute(106)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(106)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// TransparentMode takes a GRPictureTransparentMode value under DispId 108. DispId 107 is
        /// skipped.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPictureTransparentMode")]
        [System.Runtime.InteropServices.DispIdAttribute(108)]
        gregn6Lib.GRPictureTransparentMode TransparentMode {
            [System.Runtime.InteropServices.DispIdAttribute(108)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPictureTransparentMode")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(108)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPictureTransparentMode")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// RotateMode takes a GRPictureRotateMode value under DispId 109.
        /// </summary>
        [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPictureRotateMode")]
        [System.Runtime.InteropServices.DispIdAttribute(109)]
        gregn6Lib.GRPictureRotateMode RotateMode {
            [System.Runtime.InteropServices.DispIdAttribute(109)]
            [return: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPictureRotateMode")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(109)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRPictureRotateMode")]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Picture can be read or replaced. The getter wraps the native object as IGRPicture.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(110)]
        gregn6Lib.IGRPicture Picture {
            [System.Runtime.InteropServices.DispIdAttribute(110)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter passes the managed wrapper's interface pointer for IGRPicture. A managed
            // object that does not implement IGRPicture cannot be passed here.
            [System.Runtime.InteropServices.DispIdAttribute(110)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// LoadFromFile sends the path as a BSTR. A failing HRESULT, for example from a missing
        /// file reported natively, becomes a managed exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(120)]
        void LoadFromFile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PathFile);
        
        /// <summary>
        /// LoadFromBinary passes an IGRBinaryObject interface pointer, so the source must be
        /// available as that interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(121)]
        void LoadFromBinary([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] gregn6Lib.IGRBinaryObject pBinaryObject);
        
        /// <summary>
        /// The ref byte parameter passes one address. Callers pass the first element of a byte
        /// array, as in LoadFromMemory(ref data[0], data.Length), and BytesCount tells the native
        /// side how many bytes to read from there. With a 1024-byte array the call reads 1024
        /// bytes. An empty array throws IndexOutOfRangeException at data[0] before the call is
        /// made.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(122)]
        void LoadFromMemory([System.Runtime.InteropServices.In()] ref byte pBuffer, [System.Runtime.InteropServices.In()] int BytesCount);
        
        /// <summary>
        /// LoadBmpPicture is hidden by TypeLibFunc 64 and takes an stdole.IPicture. The picture is
        /// passed as an interface pointer, not as a managed Image.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
        [System.Runtime.InteropServices.DispIdAttribute(123)]
        void LoadBmpPicture([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] stdole.IPicture newVal);
        
        /// <summary>
        /// AttachSystemImage takes a GRSystemImage value, which crosses as its underlying integer.
        /// It is the last member, so its vtable slot follows every member above.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(124)]
        void AttachSystemImage([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.ComAliasNameAttribute("gregn6Lib.GRSystemImage")] gregn6Lib.GRSystemImage SystemImage);
    }
}
