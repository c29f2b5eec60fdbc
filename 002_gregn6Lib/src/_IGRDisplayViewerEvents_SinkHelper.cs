/*
 * Relays each event of the _IGRDisplayViewerEvents interface to a .NET delegate. The class
 * implements that interface, and each method checks its matching public delegate field and calls
 * it with the same arguments in the same order. Code that sets these fields decides which events
 * reach the program. Events whose field is still null are dropped without any effect. The methods
 * keep no state between calls, so they can arrive in any order.
 */
using System.Runtime.InteropServices;


namespace gregn6Lib
{
    /// <summary>
    /// FHidden marks the type as hidden in the type library. ClassInterface None means no class
    /// interface is generated, so COM clients reach the object only through the interface it
    /// implements.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)] 
    public sealed class _IGRDisplayViewerEvents_SinkHelper  : _IGRDisplayViewerEvents
    {
		/// <summary>
		/// Each field holds the handler for one event, and all start as null. Because the fields
		/// are public and mutable, handlers can be attached or swapped at any time. When several
		/// delegates are combined into one field, one event runs all of them in order.
		/// </summary>
		public _IGRDisplayViewerEvents_ClickEventHandler m_ClickDelegate = null;
		public _IGRDisplayViewerEvents_DblClickEventHandler m_DblClickDelegate = null;
		public _IGRDisplayViewerEvents_KeyDownEventHandler m_KeyDownDelegate = null;
		public _IGRDisplayViewerEvents_KeyPressEventHandler m_KeyPressDelegate = null;
		public _IGRDisplayViewerEvents_KeyUpEventHandler m_KeyUpDelegate = null;
		public _IGRDisplayViewerEvents_MouseDownEventHandler m_MouseDownDelegate = null;
		public _IGRDisplayViewerEvents_MouseUpEventHandler m_MouseUpDelegate = null;
		public _IGRDisplayViewerEvents_MouseMoveEventHandler m_MouseMoveDelegate = null;
		public _IGRDisplayViewerEvents_ControlClickEventHandler m_ControlClickDelegate = null;
		public _IGRDisplayViewerEvents_ControlDblClickEventHandler m_ControlDblClickDelegate = null;
		public _IGRDisplayViewerEvents_SectionClickEventHandler m_SectionClickDelegate = null;
		public _IGRDisplayViewerEvents_SectionDblClickEventHandler m_SectionDblClickDelegate = null;
		public _IGRDisplayViewerEvents_ContentCellClickEventHandler m_ContentCellClickDelegate = null;
		public _IGRDisplayViewerEvents_ContentCellDblClickEventHandler m_ContentCellDblClickDelegate = null;
		public _IGRDisplayViewerEvents_TitleCellClickEventHandler m_TitleCellClickDelegate = null;
		public _IGRDisplayViewerEvents_TitleCellDblClickEventHandler m_TitleCellDblClickDelegate = null;
		public _IGRDisplayViewerEvents_ChartClickSeriesEventHandler m_ChartClickSeriesDelegate = null;
		public _IGRDisplayViewerEvents_ChartDblClickSeriesEventHandler m_ChartDblClickSeriesDelegate = null;
		public _IGRDisplayViewerEvents_ChartClickLegendEventHandler m_ChartClickLegendDelegate = null;
		public _IGRDisplayViewerEvents_ChartDblClickLegendEventHandler m_ChartDblClickLegendDelegate = null;
		public _IGRDisplayViewerEvents_ColumnLayoutChangeEventHandler m_ColumnLayoutChangeDelegate = null;
		public _IGRDisplayViewerEvents_SelectionCellChangeEventHandler m_SelectionCellChangeDelegate = null;
		public _IGRDisplayViewerEvents_StatusChangeEventHandler m_StatusChangeDelegate = null;
		public _IGRDisplayViewerEvents_CloseButtonClickEventHandler m_CloseButtonClickDelegate = null;
		public _IGRDisplayViewerEvents_CustomButtonClickEventHandler m_CustomButtonClickDelegate = null;
		public _IGRDisplayViewerEvents_ToolbarCommandClickEventHandler m_ToolbarCommandClickDelegate = null;
		public _IGRDisplayViewerEvents_BatchFetchRecordEventHandler m_BatchFetchRecordDelegate = null;
		/// <summary>
		/// Starts at 0, and nothing in this class reads or changes it afterward.
		/// </summary>
		public int m_dwCookie = 0;
	    
		/// <summary>
		/// Being internal, the constructor lets only code in the same assembly create a sink. It
		/// sets nothing beyond the field initialisers.
		/// </summary>
		internal _IGRDisplayViewerEvents_SinkHelper()
		{
		}
		
		public void Click()
		{
			// With no handler attached the click is ignored. An exception thrown by a handler is
			// not caught here, so it passes back to whoever called Click.
			if (m_ClickDelegate != null ) m_ClickDelegate();
		}
		
		public void DblClick()
		{
			if (m_DblClickDelegate != null ) m_DblClickDelegate();
		}
		
		/// <summary>
		/// The GRShiftStates value and the int are passed on unchanged; this method does not look
		/// at them.
		/// </summary>
		public void KeyDown(GRShiftStates a, int b)
		{
			if (m_KeyDownDelegate != null ) m_KeyDownDelegate(a, b);
		}
		
		/// <summary>
		/// The sbyte reaches the handler as is, with no conversion or range check.
		/// </summary>
		public void KeyPress(sbyte a)
		{
			if (m_KeyPressDelegate != null ) m_KeyPressDelegate(a);
		}
		
		public void KeyUp(GRShiftStates a, int b)
		{
			if (m_KeyUpDelegate != null ) m_KeyUpDelegate(a, b);
		}
		
		/// <summary>
		/// All four arguments go to the handler in the order received, for example MouseDown(x, y,
		/// 10, 20) calls m_MouseDownDelegate(x, y, 10, 20).
		/// </summary>
		public void MouseDown(GRMouseButton a, GRShiftStates b, int c, int d)
		{
			if (m_MouseDownDelegate != null ) m_MouseDownDelegate(a, b, c, d);
		}
		
		public void MouseUp(GRMouseButton a, GRShiftStates b, int c, int d)
		{
			if (m_MouseUpDelegate != null ) m_MouseUpDelegate(a, b, c, d);
		}
		
		public void MouseMove(GRShiftStates a, int b, int c)
		{
			if (m_MouseMoveDelegate != null ) m_MouseMoveDelegate(a, b, c);
		}
		
		public void ControlClick(IGRControl a)
		{
			if (m_ControlClickDelegate != null ) m_ControlClickDelegate(a);
		}
		
		public void ControlDblClick(IGRControl a)
		{
			if (m_ControlDblClickDelegate != null ) m_ControlDblClickDelegate(a);
		}
		
		public void SectionClick(IGRSection a)
		{
			if (m_SectionClickDelegate != null ) m_SectionClickDelegate(a);
		}
		
		public void SectionDblClick(IGRSection a)
		{
			if (m_SectionDblClickDelegate != null ) m_SectionDblClickDelegate(a);
		}
		
		public void ContentCellClick(IGRColumnContentCell a)
		{
			if (m_ContentCellClickDelegate != null ) m_ContentCellClickDelegate(a);
		}
		
		public void ContentCellDblClick(IGRColumnContentCell a)
		{
			if (m_ContentCellDblClickDelegate != null ) m_ContentCellDblClickDelegate(a);
		}
		
		public void TitleCellClick(IGRColumnTitleCell a)
		{
			if (m_TitleCellClickDelegate != null ) m_TitleCellClickDelegate(a);
		}
		
		public void TitleCellDblClick(IGRColumnTitleCell a)
		{
			if (m_TitleCellDblClickDelegate != null ) m_TitleCellDblClickDelegate(a);
		}
		
		/// <summary>
		/// The chart click and double-click methods for series and legend share one shape: an
		/// IGRChart and two ints, passed on unchanged.
		/// </summary>
		public void ChartClickSeries(IGRChart a, int b, int c)
		{
			if (m_ChartClickSeriesDelegate != null ) m_ChartClickSeriesDelegate(a, b, c);
		}
		
		public void ChartDblClickSeries(IGRChart a, int b, int c)
		{
			if (m_ChartDblClickSeriesDelegate != null ) m_ChartDblClickSeriesDelegate(a, b, c);
		}
		
		public void ChartClickLegend(IGRChart a, int b, int c)
		{
			if (m_ChartClickLegendDelegate != null ) m_ChartClickLegendDelegate(a, b, c);
		}
		
		public void ChartDblClickLegend(IGRChart a, int b, int c)
		{
			if (m_ChartDblClickLegendDelegate != null ) m_ChartDblClickLegendDelegate(a, b, c);
		}
		
		public void ColumnLayoutChange()
		{
			if (m_ColumnLayoutChangeDelegate != null ) m_ColumnLayoutChangeDelegate();
		}
		
		/// <summary>
		/// Both ints are forwarded in the same order, without any check.
		/// </summary>
		public void SelectionCellChange(int a, int b)
		{
			if (m_SelectionCellChangeDelegate != null ) m_SelectionCellChangeDelegate(a, b);
		}
		
		public void StatusChange()
		{
			if (m_StatusChangeDelegate != null ) m_StatusChangeDelegate();
		}
		
		public void CloseButtonClick()
		{
			if (m_CloseButtonClickDelegate != null ) m_CloseButtonClickDelegate();
		}
		
		/// <summary>
		/// The int argument is passed to the handler as is.
		/// </summary>
		public void CustomButtonClick(int a)
		{
			if (m_CustomButtonClickDelegate != null ) m_CustomButtonClickDelegate(a);
		}
		
		public void ToolbarCommandClick(GRToolControlType2 a)
		{
			if (m_ToolbarCommandClickDelegate != null ) m_ToolbarCommandClickDelegate(a);
		}
		
		public void BatchFetchRecord()
		{
			// Like every method here, this does nothing unless its delegate field has been set,
			// and it returns nothing to the caller.
			if (m_BatchFetchRecordDelegate != null ) m_BatchFetchRecordDelegate();
		}
    }
}
