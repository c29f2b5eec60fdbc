/*
 * Declares the handler signatures and argument objects for the on-screen viewer's data-carrying
 * events. These cover chart legend and series clicks, content and title cell clicks, control and
 * section clicks, selection changes, keys, mouse actions, and toolbar and custom buttons. Each
 * argument class only stores the values handed to its constructor in public fields. Nothing here
 * raises events, so the code that raises them must build the matching argument object and pass it
 * together with a sender. Click and double-click variants use separate classes with identical
 * fields, so handlers are typed per event.
 */
using System;
using System.Windows.Forms;
using gregn6Lib;

namespace Axgregn6Lib
{
	#region -- event: delegate classes -- //
	/// <summary>
	/// As with the print viewer, sender is typed object and handlers must cast it to reach the
	/// viewer. Each delegate pairs with the argument class of the same base name.
	/// </summary>
	public delegate void _IGRDisplayViewerEvents_ChartClickLegendEventHandler(object sender, _IGRDisplayViewerEvents_ChartClickLegendEvent e);
	public delegate void _IGRDisplayViewerEvents_ChartClickSeriesEventHandler(object sender, _IGRDisplayViewerEvents_ChartClickSeriesEvent e);
	public delegate void _IGRDisplayViewerEvents_ChartDblClickLegendEventHandler(object sender, _IGRDisplayViewerEvents_ChartDblClickLegendEvent e);
	public delegate void _IGRDisplayViewerEvents_ChartDblClickSeriesEventHandler(object sender, _IGRDisplayViewerEvents_ChartDblClickSeriesEvent e);
	public delegate void _IGRDisplayViewerEvents_ContentCellClickEventHandler(object sender, _IGRDisplayViewerEvents_ContentCellClickEvent e);
	public delegate void _IGRDisplayViewerEvents_ContentCellDblClickEventHandler(object sender, _IGRDisplayViewerEvents_ContentCellDblClickEvent e);
	public delegate void _IGRDisplayViewerEvents_ControlClickEventHandler(object sender, _IGRDisplayViewerEvents_ControlClickEvent e);
	public delegate void _IGRDisplayViewerEvents_ControlDblClickEventHandler(object sender, _IGRDisplayViewerEvents_ControlDblClickEvent e);
	public delegate void _IGRDisplayViewerEvents_CustomButtonClickEventHandler(object sender, _IGRDisplayViewerEvents_CustomButtonClickEvent e);
	public delegate void _IGRDisplayViewerEvents_KeyDownEventHandler(object sender, _IGRDisplayViewerEvents_KeyDownEvent e);
	public delegate void _IGRDisplayViewerEvents_KeyPressEventHandler(object sender, _IGRDisplayViewerEvents_KeyPressEvent e);
	public delegate void _IGRDisplayViewerEvents_KeyUpEventHandler(object sender, _IGRDisplayViewerEvents_KeyUpEvent e);
	public delegate void _IGRDisplayViewerEvents_MouseDownEventHandler(object sender, _IGRDisplayViewerEvents_MouseDownEvent e);
	public delegate void _IGRDisplayViewerEvents_MouseMoveEventHandler(object sender, _IGRDisplayViewerEvents_MouseMoveEvent e);
	public delegate void _IGRDisplayViewerEvents_MouseUpEventHandler(object sender, _IGRDisplayViewerEvents_MouseUpEvent e);
	public delegate void _IGRDisplayViewerEvents_SectionClickEventHandler(object sender, _IGRDisplayViewerEvents_SectionClickEvent e);
	public delegate void _IGRDisplayViewerEvents_SectionDblClickEventHandler(object sender, _IGRDisplayViewerEvents_SectionDblClickEvent e);
	public delegate void _IGRDisplayViewerEvents_SelectionCellChangeEventHandler(object sender, _IGRDisplayViewerEvents_SelectionCellChangeEvent e);
	public delegate void _IGRDisplayViewerEvents_TitleCellClickEventHandler(object sender, _IGRDisplayViewerEvents_TitleCellClickEvent e);
	public delegate void _IGRDisplayViewerEvents_TitleCellDblClickEventHandler(object sender, _IGRDisplayViewerEvents_TitleCellDblClickEvent e);
	public delegate void _IGRDisplayViewerEvents_ToolbarCommandClickEventHandler(object sender, _IGRDisplayViewerEvents_ToolbarCommandClickEvent e);


	#endregion
	#region -- event argument classes -- //
	/// <summary>
	/// legendID and tag are stored in constructor order. Both are ints, so swapping them at a call
	/// site would compile and silently exchange the values.
	/// </summary>
	public class _IGRDisplayViewerEvents_ChartClickLegendEvent 
	{
	public int legendID;
	public int tag;
	public _IGRDisplayViewerEvents_ChartClickLegendEvent(System.Int32 legendID,System.Int32 tag)
	{
	this.legendID = legendID;
	this.tag = tag;
	}
	}
	/// <summary>
	/// curveNo is the only detail for a series click; handlers must find the series from that
	/// number themselves.
	/// </summary>
	public class _IGRDisplayViewerEvents_ChartClickSeriesEvent 
	{
	public int curveNo;
	public _IGRDisplayViewerEvents_ChartClickSeriesEvent(System.Int32 curveNo)
	{
	this.curveNo = curveNo;
	}
	}
	public class _IGRDisplayViewerEvents_ChartDblClickLegendEvent 
	{
	public int legendID;
	public int tag;
	public _IGRDisplayViewerEvents_ChartDblClickLegendEvent(System.Int32 legendID,System.Int32 tag)
	{
	this.legendID = legendID;
	this.tag = tag;
	}
	}
	public class _IGRDisplayViewerEvents_ChartDblClickSeriesEvent 
	{
	public int curveNo;
	public _IGRDisplayViewerEvents_ChartDblClickSeriesEvent(System.Int32 curveNo)
	{
	this.curveNo = curveNo;
	}
	}
	/// <summary>
	/// Holds two ints plus a reference to the GRDisplayFormulaCell. The reference is assigned as
	/// given, so a null cell reaches handlers unchanged and must be checked there.
	/// </summary>
	public class _IGRDisplayViewerEvents_ContentCellClickEvent 
	{
	public int contentRightX;
	public int contentBottomY;
	public gregn6Lib.GRDisplayFormulaCell cell;
	public _IGRDisplayViewerEvents_ContentCellClickEvent(System.Int32 contentRightX,System.Int32 contentBottomY,gregn6Lib.GRDisplayFormulaCell cell)
	{
	this.contentRightX = contentRightX;
	this.contentBottomY = contentBottomY;
	this.cell = cell;
	}
	}
	public class _IGRDisplayViewerEvents_ContentCellDblClickEvent 
	{
	public int contentRightX;
	public int contentBottomY;
	public gregn6Lib.GRDisplayFormulaCell cell;
	public _IGRDisplayViewerEvents_ContentCellDblClickEvent(System.Int32 contentRightX,System.Int32 contentBottomY,gregn6Lib.GRDisplayFormulaCell cell)
	{
	this.contentRightX = contentRightX;
	this.contentBottomY = contentBottomY;
	this.cell = cell;
	}
	}
	/// <summary>
	/// Control clicks carry a GRDisplayControlCell rather than a formula cell, so handlers get the
	/// control-specific cell type directly.
	/// </summary>
	public class _IGRDisplayViewerEvents_ControlClickEvent 
	{
	public gregn6Lib.GRDisplayControlCell cell;
	public _IGRDisplayViewerEvents_ControlClickEvent(gregn6Lib.GRDisplayControlCell cell)
	{
	this.cell = cell;
	}
	}
	public class _IGRDisplayViewerEvents_ControlDblClickEvent 
	{
	public gregn6Lib.GRDisplayControlCell cell;
	public _IGRDisplayViewerEvents_ControlDblClickEvent(gregn6Lib.GRDisplayControlCell cell)
	{
	this.cell = cell;
	}
	}
	/// <summary>
	/// Mirrors the print viewer's custom-button argument but is a separate type, so handlers
	/// written for one viewer cannot be attached to the other.
	/// </summary>
	public class _IGRDisplayViewerEvents_CustomButtonClickEvent 
	{
	public int btnID;
	public _IGRDisplayViewerEvents_CustomButtonClickEvent(System.Int32 btnID)
	{
	this.btnID = btnID;
	}
	}
	public class _IGRDisplayViewerEvents_KeyDownEvent 
	{
	public gregn6Lib.GRShiftStates shift;
	public int key;
	public _IGRDisplayViewerEvents_KeyDownEvent(gregn6Lib.GRShiftStates shift,System.Int32 key)
	{
	this.shift = shift;
	this.key = key;
	}
	}
	/// <summary>
	/// key is sbyte, spanning -128 to 127, while KeyDown and KeyUp report an int key plus modifier
	/// state.
	/// </summary>
	public class _IGRDisplayViewerEvents_KeyPressEvent 
	{
	public sbyte key;
	public _IGRDisplayViewerEvents_KeyPressEvent(sbyte key)
	{
	this.key = key;
	}
	}
	public class _IGRDisplayViewerEvents_KeyUpEvent 
	{
	public gregn6Lib.GRShiftStates shift;
	public int key;
	public _IGRDisplayViewerEvents_KeyUpEvent(gregn6Lib.GRShiftStates shift,System.Int32 key)
	{
	this.shift = shift;
	this.key = key;
	}
	}
	/// <summary>
	/// Button, modifiers and position are stored exactly as supplied; for example (b, s, 5, 7)
	/// gives xPos 5 and yPos 7, with no unit conversion.
	/// </summary>
	public class _IGRDisplayViewerEvents_MouseDownEvent 
	{
	public gregn6Lib.GRMouseButton button;
	public gregn6Lib.GRShiftStates shift;
	public int xPos;
	public int yPos;
	public _IGRDisplayViewerEvents_MouseDownEvent(gregn6Lib.GRMouseButton button,gregn6Lib.GRShiftStates shift,System.Int32 xPos,System.Int32 yPos)
	{
	this.button = button;
	this.shift = shift;
	this.xPos = xPos;
	this.yPos = yPos;
	}
	}
	/// <summary>
	/// Move events have no button field, only modifier state and position.
	/// </summary>
	public class _IGRDisplayViewerEvents_MouseMoveEvent 
	{
	public gregn6Lib.GRShiftStates shift;
	public int xPos;
	public int yPos;
	public _IGRDisplayViewerEvents_MouseMoveEvent(gregn6Lib.GRShiftStates shift,System.Int32 xPos,System.Int32 yPos)
	{
	this.shift = shift;
	this.xPos = xPos;
	this.yPos = yPos;
	}
	}
	public class _IGRDisplayViewerEvents_MouseUpEvent 
	{
	public gregn6Lib.GRMouseButton button;
	public gregn6Lib.GRShiftStates shift;
	public int xPos;
	public int yPos;
	public _IGRDisplayViewerEvents_MouseUpEvent(gregn6Lib.GRMouseButton button,gregn6Lib.GRShiftStates shift,System.Int32 xPos,System.Int32 yPos)
	{
	this.button = button;
	this.shift = shift;
	this.xPos = xPos;
	this.yPos = yPos;
	}
	}
	/// <summary>
	/// sectionID identifies the clicked section by number only; no section object is passed.
	/// </summary>
	public class _IGRDisplayViewerEvents_SectionClickEvent 
	{
	public int sectionID;
	public _IGRDisplayViewerEvents_SectionClickEvent(System.Int32 sectionID)
	{
	this.sectionID = sectionID;
	}
	}
	public class _IGRDisplayViewerEvents_SectionDblClickEvent 
	{
	public int sectionID;
	public _IGRDisplayViewerEvents_SectionDblClickEvent(System.Int32 sectionID)
	{
	this.sectionID = sectionID;
	}
	}
	/// <summary>
	/// Selection changes carry only the GRDisplaySelectionCell reference. A handler that keeps it
	/// holds the same object the constructor received.
	/// </summary>
	public class _IGRDisplayViewerEvents_SelectionCellChangeEvent 
	{
	public gregn6Lib.GRDisplaySelectionCell cell;
	public _IGRDisplayViewerEvents_SelectionCellChangeEvent(gregn6Lib.GRDisplaySelectionCell cell)
	{
	this.cell = cell;
	}
	}
	/// <summary>
	/// Carries the same three values as a content cell click but is a distinct class, so a
	/// content-cell handler cannot be attached to this event's delegate.
	/// </summary>
	public class _IGRDisplayViewerEvents_TitleCellClickEvent 
	{
	public int contentRightX;
	public int contentBottomY;
	public gregn6Lib.GRDisplayFormulaCell cell;
	public _IGRDisplayViewerEvents_TitleCellClickEvent(System.Int32 contentRightX,System.Int32 contentBottomY,gregn6Lib.GRDisplayFormulaCell cell)
	{
	this.contentRightX = contentRightX;
	this.contentBottomY = contentBottomY;
	this.cell = cell;
	}
	}
	public class _IGRDisplayViewerEvents_TitleCellDblClickEvent 
	{
	public int contentRightX;
	public int contentBottomY;
	public gregn6Lib.GRDisplayFormulaCell cell;
	public _IGRDisplayViewerEvents_TitleCellDblClickEvent(System.Int32 contentRightX,System.Int32 contentBottomY,gregn6Lib.GRDisplayFormulaCell cell)
	{
	this.contentRightX = contentRightX;
	this.contentBottomY = contentBottomY;
	this.cell = cell;
	}
	}
	/// <summary>
	/// controlType is the only field, so one handler can dispatch all toolbar commands by switching
	/// on its GRToolControlType value.
	/// </summary>
	public class _IGRDisplayViewerEvents_ToolbarCommandClickEvent 
	{
	public gregn6Lib.GRToolControlType controlType;
	public _IGRDisplayViewerEvents_ToolbarCommandClickEvent(gregn6Lib.GRToolControlType controlType)
	{
	this.controlType = controlType;
	}
	}

	#endregion
}
