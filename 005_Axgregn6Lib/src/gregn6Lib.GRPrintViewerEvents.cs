/*
 * Turns the print-preview control's native event callbacks into .NET events. The native side calls
 * the _IGRPrintViewerEvents methods on AxGRPrintViewerEventMulticaster. Each method packs its
 * parameters into a matching argument object, or into a plain System.EventArgs when it has none.
 * It then hands that object to a RaiseOn method of the owning AxGRPrintViewer, with that viewer as
 * sender. The multicaster keeps no state beyond its parent reference, so the callbacks need no
 * particular call order.
 */
using System;
using System.Windows.Forms;
using System.Runtime.InteropServices;
using gregn6Lib;

namespace Axgregn6Lib
{
	#region -- event: delegate classes -- //
	/// <summary>
	/// Every handler receives the sender as object. The multicaster always passes the owning
	/// AxGRPrintViewer there, so handlers can cast it back. Events without data (Click, DblClick,
	/// StatusChange, page clicks, close button) have no delegate in this list and use
	/// System.EventArgs.
	/// </summary>
	public delegate void _IGRPrintViewerEvents_KeyDownEventHandler(object sender, _IGRPrintViewerEvents_KeyDownEvent e);
	public delegate void _IGRPrintViewerEvents_KeyPressEventHandler(object sender, _IGRPrintViewerEvents_KeyPressEvent e);
	public delegate void _IGRPrintViewerEvents_KeyUpEventHandler(object sender, _IGRPrintViewerEvents_KeyUpEvent e);
	public delegate void _IGRPrintViewerEvents_MouseDownEventHandler(object sender, _IGRPrintViewerEvents_MouseDownEvent e);
	public delegate void _IGRPrintViewerEvents_MouseUpEventHandler(object sender, _IGRPrintViewerEvents_MouseUpEvent e);
	public delegate void _IGRPrintViewerEvents_MouseMoveEventHandler(object sender, _IGRPrintViewerEvents_MouseMoveEvent e);
	public delegate void _IGRPrintViewerEvents_CurPageChangeEventHandler(object sender, _IGRPrintViewerEvents_CurPageChangeEvent e);
	public delegate void _IGRPrintViewerEvents_RulerClickEventHandler(object sender, _IGRPrintViewerEvents_RulerClickEvent e);
	public delegate void _IGRPrintViewerEvents_RulerDblClickEventHandler(object sender, _IGRPrintViewerEvents_RulerDblClickEvent e);
	public delegate void _IGRPrintViewerEvents_CustomButtonClickEventHandler(object sender, _IGRPrintViewerEvents_CustomButtonClickEvent e);
	public delegate void _IGRPrintViewerEvents_ToolbarCommandClickEventHandler(object sender, _IGRPrintViewerEvents_ToolbarCommandClickEvent e);


	#endregion
	#region -- event argument classes -- //
	/// <summary>
	/// Argument objects are plain classes, not EventArgs subclasses. Their constructors copy the
	/// native callback's parameters straight into public fields. A new instance is built for each
	/// callback, so a kept instance holds only that one event's values.
	/// </summary>
	public class _IGRPrintViewerEvents_KeyDownEvent 
	{
	public gregn6Lib.GRShiftStates shift;
	public int key;
	public _IGRPrintViewerEvents_KeyDownEvent(gregn6Lib.GRShiftStates shift,System.Int32 key)
	{
	this.shift = shift;
	this.key = key;
	}
	}
	/// <summary>
	/// key is a signed byte, so it spans -128 to 127, unlike the int key of the KeyDown and KeyUp
	/// arguments, which also carry the modifier state.
	/// </summary>
	public class _IGRPrintViewerEvents_KeyPressEvent 
	{
	public sbyte key;
	public _IGRPrintViewerEvents_KeyPressEvent(sbyte key)
	{
	this.key = key;
	}
	}
	public class _IGRPrintViewerEvents_KeyUpEvent 
	{
	public gregn6Lib.GRShiftStates shift;
	public int key;
	public _IGRPrintViewerEvents_KeyUpEvent(gregn6Lib.GRShiftStates shift,System.Int32 key)
	{
	this.shift = shift;
	this.key = key;
	}
	}
	/// <summary>
	/// Positions are stored exactly as received; for example MouseDown(b, s, 10, 20) yields xPos 10
	/// and yPos 20.
	/// </summary>
	public class _IGRPrintViewerEvents_MouseDownEvent 
	{
	public gregn6Lib.GRMouseButton button;
	public gregn6Lib.GRShiftStates shift;
	public int xPos;
	public int yPos;
	public _IGRPrintViewerEvents_MouseDownEvent(gregn6Lib.GRMouseButton button,gregn6Lib.GRShiftStates shift,System.Int32 xPos,System.Int32 yPos)
	{
	this.button = button;
	this.shift = shift;
	this.xPos = xPos;
	this.yPos = yPos;
	}
	}
	public class _IGRPrintViewerEvents_MouseUpEvent 
	{
	public gregn6Lib.GRMouseButton button;
	public gregn6Lib.GRShiftStates shift;
	public int xPos;
	public int yPos;
	public _IGRPrintViewerEvents_MouseUpEvent(gregn6Lib.GRMouseButton button,gregn6Lib.GRShiftStates shift,System.Int32 xPos,System.Int32 yPos)
	{
	this.button = button;
	this.shift = shift;
	this.xPos = xPos;
	this.yPos = yPos;
	}
	}
	/// <summary>
	/// Mouse moves report only modifier state and position; unlike the down and up arguments, there
	/// is no button field.
	/// </summary>
	public class _IGRPrintViewerEvents_MouseMoveEvent 
	{
	public gregn6Lib.GRShiftStates shift;
	public int xPos;
	public int yPos;
	public _IGRPrintViewerEvents_MouseMoveEvent(gregn6Lib.GRShiftStates shift,System.Int32 xPos,System.Int32 yPos)
	{
	this.shift = shift;
	this.xPos = xPos;
	this.yPos = yPos;
	}
	}
	public class _IGRPrintViewerEvents_CurPageChangeEvent 
	{
	public int newCurPageNo;
	public _IGRPrintViewerEvents_CurPageChangeEvent(System.Int32 newCurPageNo)
	{
	this.newCurPageNo = newCurPageNo;
	}
	}
	/// <summary>
	/// Carries just the isHorzRuler flag from the callback and no click position, so handlers can
	/// tell only which ruler was hit.
	/// </summary>
	public class _IGRPrintViewerEvents_RulerClickEvent 
	{
	public bool isHorzRuler;
	public _IGRPrintViewerEvents_RulerClickEvent(bool isHorzRuler)
	{
	this.isHorzRuler = isHorzRuler;
	}
	}
	public class _IGRPrintViewerEvents_RulerDblClickEvent 
	{
	public bool isHorzRuler;
	public _IGRPrintViewerEvents_RulerDblClickEvent(bool isHorzRuler)
	{
	this.isHorzRuler = isHorzRuler;
	}
	}
	/// <summary>
	/// btnID is passed through unchanged, so handlers tell custom buttons apart by the ID the
	/// native control reports.
	/// </summary>
	public class _IGRPrintViewerEvents_CustomButtonClickEvent 
	{
	public int btnID;
	public _IGRPrintViewerEvents_CustomButtonClickEvent(System.Int32 btnID)
	{
	this.btnID = btnID;
	}
	}
	public class _IGRPrintViewerEvents_ToolbarCommandClickEvent 
	{
	public gregn6Lib.GRToolControlType controlType;
	public _IGRPrintViewerEvents_ToolbarCommandClickEvent(gregn6Lib.GRToolControlType controlType)
	{
	this.controlType = controlType;
	}
	}

	#endregion
	//
	// -- event multicaster class (_IGRPrintViewerEvents)
	//
	[ClassInterface(ClassInterfaceType.None)]
	public class AxGRPrintViewerEventMulticaster : _IGRPrintViewerEvents
	{
	/// <summary>
	/// Set once by the constructor and dereferenced by every callback, so it must be non-null
	/// before events start arriving.
	/// </summary>
	private AxGRPrintViewer parent;
	/// <summary>
	/// The methods are virtual, so a subclass can intercept a callback before forwarding it, or
	/// instead of forwarding it. ClassInterface(None) means COM sees only the implemented
	/// _IGRPrintViewerEvents interface.
	/// </summary>
	public AxGRPrintViewerEventMulticaster(AxGRPrintViewer parent) {this.parent = parent;}

	/// <summary>
	/// Callbacks without parameters build a fresh System.EventArgs on each call and forward it to
	/// the parent's matching RaiseOn method.
	/// </summary>
	public virtual void Click()
	{
	System.EventArgs e = new System.EventArgs();	
	parent.RaiseOnClickEvent(parent, e);
	}
	public virtual void DblClick()
	{
	System.EventArgs e = new System.EventArgs();	
	parent.RaiseOnDblClick(parent, e);
	}
	public virtual void KeyDown(gregn6Lib.GRShiftStates shift,System.Int32 key)
	{
	_IGRPrintViewerEvents_KeyDownEvent e = new _IGRPrintViewerEvents_KeyDownEvent(shift,key); 
	parent.RaiseOnKeyDownEvent(parent, e);
	}
	public virtual void KeyPress(sbyte key)
	{
	_IGRPrintViewerEvents_KeyPressEvent e = new _IGRPrintViewerEvents_KeyPressEvent(key); 
	parent.RaiseOnKeyPressEvent(parent, e);
	}
	public virtual void KeyUp(gregn6Lib.GRShiftStates shift,System.Int32 key)
	{
	_IGRPrintViewerEvents_KeyUpEvent e = new _IGRPrintViewerEvents_KeyUpEvent(shift,key); 
	parent.RaiseOnKeyUpEvent(parent, e);
	}
	/// <summary>
	/// Traced path: the native control calls MouseDown(b, s, 10, 20). A MouseDownEvent holding
	/// those four values is built, and parent.RaiseOnMouseDownEvent(parent, e) runs with the viewer
	/// itself as sender.
	/// </summary>
	public virtual void MouseDown(gregn6Lib.GRMouseButton button,gregn6Lib.GRShiftStates shift,System.Int32 xPos,System.Int32 yPos)
	{
	_IGRPrintViewerEvents_MouseDownEvent e = new _IGRPrintViewerEvents_MouseDownEvent(button,shift,xPos,yPos); 
	parent.RaiseOnMouseDownEvent(parent, e);
	}
	public virtual void MouseUp(gregn6Lib.GRMouseButton button,gregn6Lib.GRShiftStates shift,System.Int32 xPos,System.Int32 yPos)
	{
	_IGRPrintViewerEvents_MouseUpEvent e = new _IGRPrintViewerEvents_MouseUpEvent(button,shift,xPos,yPos); 
	parent.RaiseOnMouseUpEvent(parent, e);
	}
	public virtual void MouseMove(gregn6Lib.GRShiftStates shift,System.Int32 xPos,System.Int32 yPos)
	{
	_IGRPrintViewerEvents_MouseMoveEvent e = new _IGRPrintViewerEvents_MouseMoveEvent(shift,xPos,yPos); 
	parent.RaiseOnMouseMoveEvent(parent, e);
	}
	/// <summary>
	/// The new page number is forwarded as received with no range check here, so any validation
	/// falls to the handlers.
	/// </summary>
	public virtual void CurPageChange(System.Int32 newCurPageNo)
	{
	_IGRPrintViewerEvents_CurPageChangeEvent e = new _IGRPrintViewerEvents_CurPageChangeEvent(newCurPageNo); 
	parent.RaiseOnCurPageChange(parent, e);
	}
	public virtual void StatusChange()
	{
	System.EventArgs e = new System.EventArgs();	
	parent.RaiseOnStatusChange(parent, e);
	}
	public virtual void RulerClick(bool isHorzRuler)
	{
	_IGRPrintViewerEvents_RulerClickEvent e = new _IGRPrintViewerEvents_RulerClickEvent(isHorzRuler); 
	parent.RaiseOnRulerClick(parent, e);
	}
	public virtual void RulerDblClick(bool isHorzRuler)
	{
	_IGRPrintViewerEvents_RulerDblClickEvent e = new _IGRPrintViewerEvents_RulerDblClickEvent(isHorzRuler); 
	parent.RaiseOnRulerDblClick(parent, e);
	}
	public virtual void PageClick()
	{
	System.EventArgs e = new System.EventArgs();	
	parent.RaiseOnPageClick(parent, e);
	}
	public virtual void PageDblClick()
	{
	System.EventArgs e = new System.EventArgs();	
	parent.RaiseOnPageDblClick(parent, e);
	}
	public virtual void CloseButtonClick()
	{
	System.EventArgs e = new System.EventArgs();	
	parent.RaiseOnCloseButtonClick(parent, e);
	}
	public virtual void CustomButtonClick(System.Int32 btnID)
	{
	_IGRPrintViewerEvents_CustomButtonClickEvent e = new _IGRPrintViewerEvents_CustomButtonClickEvent(btnID); 
	parent.RaiseOnCustomButtonClick(parent, e);
	}
	/// <summary>
	/// A single handler can dispatch every toolbar command by switching on the carried
	/// GRToolControlType value.
	/// </summary>
	public virtual void ToolbarCommandClick(gregn6Lib.GRToolControlType controlType)
	{
	_IGRPrintViewerEvents_ToolbarCommandClickEvent e = new _IGRPrintViewerEvents_ToolbarCommandClickEvent(controlType); 
	parent.RaiseOnToolbarCommandClick(parent, e);
	}
	}
}
