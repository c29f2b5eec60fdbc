// Plain stand-in for the report engine's ActiveX display viewer control, which cannot run here (no COM
// under Mono), so it is a Control rather than an AxHost and shows nothing. It only raises, as
// its .NET events, what the event multicaster hands to its RaiseOn* methods.
using System;
using System.Windows.Forms;

namespace Axgregn6Lib
{
    public class AxGRDisplayViewer : Control
    {
        public event EventHandler OnClickEvent;
        public event EventHandler OnDblClick;
        public event _IGRDisplayViewerEvents_KeyDownEventHandler OnKeyDownEvent;
        public event _IGRDisplayViewerEvents_KeyPressEventHandler OnKeyPressEvent;
        public event _IGRDisplayViewerEvents_KeyUpEventHandler OnKeyUpEvent;
        public event _IGRDisplayViewerEvents_MouseDownEventHandler OnMouseDownEvent;
        public event _IGRDisplayViewerEvents_MouseUpEventHandler OnMouseUpEvent;
        public event _IGRDisplayViewerEvents_MouseMoveEventHandler OnMouseMoveEvent;
        public event _IGRDisplayViewerEvents_ControlClickEventHandler OnControlClick;
        public event _IGRDisplayViewerEvents_ControlDblClickEventHandler OnControlDblClick;
        public event _IGRDisplayViewerEvents_SectionClickEventHandler OnSectionClick;
        public event _IGRDisplayViewerEvents_SectionDblClickEventHandler OnSectionDblClick;
        public event _IGRDisplayViewerEvents_ContentCellClickEventHandler OnContentCellClick;
        public event _IGRDisplayViewerEvents_ContentCellDblClickEventHandler OnContentCellDblClick;
        public event _IGRDisplayViewerEvents_TitleCellClickEventHandler OnTitleCellClick;
        public event _IGRDisplayViewerEvents_TitleCellDblClickEventHandler OnTitleCellDblClick;
        public event _IGRDisplayViewerEvents_ChartClickSeriesEventHandler OnChartClickSeries;
        public event _IGRDisplayViewerEvents_ChartDblClickSeriesEventHandler OnChartDblClickSeries;
        public event _IGRDisplayViewerEvents_ChartClickLegendEventHandler OnChartClickLegend;
        public event _IGRDisplayViewerEvents_ChartDblClickLegendEventHandler OnChartDblClickLegend;
        public event EventHandler OnColumnLayoutChange;
        public event _IGRDisplayViewerEvents_SelectionCellChangeEventHandler OnSelectionCellChange;
        public event EventHandler OnStatusChange;
        public event EventHandler OnCloseButtonClick;
        public event _IGRDisplayViewerEvents_CustomButtonClickEventHandler OnCustomButtonClick;
        public event _IGRDisplayViewerEvents_ToolbarCommandClickEventHandler OnToolbarCommandClick;
        public event EventHandler OnBatchFetchRecord;

        internal void RaiseOnClickEvent(object sender, EventArgs e) => OnClickEvent?.Invoke(sender, e);
        internal void RaiseOnDblClick(object sender, EventArgs e) => OnDblClick?.Invoke(sender, e);
        internal void RaiseOnKeyDownEvent(object sender, _IGRDisplayViewerEvents_KeyDownEvent e) => OnKeyDownEvent?.Invoke(sender, e);
        internal void RaiseOnKeyPressEvent(object sender, _IGRDisplayViewerEvents_KeyPressEvent e) => OnKeyPressEvent?.Invoke(sender, e);
        internal void RaiseOnKeyUpEvent(object sender, _IGRDisplayViewerEvents_KeyUpEvent e) => OnKeyUpEvent?.Invoke(sender, e);
        internal void RaiseOnMouseDownEvent(object sender, _IGRDisplayViewerEvents_MouseDownEvent e) => OnMouseDownEvent?.Invoke(sender, e);
        internal void RaiseOnMouseUpEvent(object sender, _IGRDisplayViewerEvents_MouseUpEvent e) => OnMouseUpEvent?.Invoke(sender, e);
        internal void RaiseOnMouseMoveEvent(object sender, _IGRDisplayViewerEvents_MouseMoveEvent e) => OnMouseMoveEvent?.Invoke(sender, e);
        internal void RaiseOnControlClick(object sender, _IGRDisplayViewerEvents_ControlClickEvent e) => OnControlClick?.Invoke(sender, e);
        internal void RaiseOnControlDblClick(object sender, _IGRDisplayViewerEvents_ControlDblClickEvent e) => OnControlDblClick?.Invoke(sender, e);
        internal void RaiseOnSectionClick(object sender, _IGRDisplayViewerEvents_SectionClickEvent e) => OnSectionClick?.Invoke(sender, e);
        internal void RaiseOnSectionDblClick(object sender, _IGRDisplayViewerEvents_SectionDblClickEvent e) => OnSectionDblClick?.Invoke(sender, e);
        internal void RaiseOnContentCellClick(object sender, _IGRDisplayViewerEvents_ContentCellClickEvent e) => OnContentCellClick?.Invoke(sender, e);
        internal void RaiseOnContentCellDblClick(object sender, _IGRDisplayViewerEvents_ContentCellDblClickEvent e) => OnContentCellDblClick?.Invoke(sender, e);
        internal void RaiseOnTitleCellClick(object sender, _IGRDisplayViewerEvents_TitleCellClickEvent e) => OnTitleCellClick?.Invoke(sender, e);
        internal void RaiseOnTitleCellDblClick(object sender, _IGRDisplayViewerEvents_TitleCellDblClickEvent e) => OnTitleCellDblClick?.Invoke(sender, e);
        internal void RaiseOnChartClickSeries(object sender, _IGRDisplayViewerEvents_ChartClickSeriesEvent e) => OnChartClickSeries?.Invoke(sender, e);
        internal void RaiseOnChartDblClickSeries(object sender, _IGRDisplayViewerEvents_ChartDblClickSeriesEvent e) => OnChartDblClickSeries?.Invoke(sender, e);
        internal void RaiseOnChartClickLegend(object sender, _IGRDisplayViewerEvents_ChartClickLegendEvent e) => OnChartClickLegend?.Invoke(sender, e);
        internal void RaiseOnChartDblClickLegend(object sender, _IGRDisplayViewerEvents_ChartDblClickLegendEvent e) => OnChartDblClickLegend?.Invoke(sender, e);
        internal void RaiseOnColumnLayoutChange(object sender, EventArgs e) => OnColumnLayoutChange?.Invoke(sender, e);
        internal void RaiseOnSelectionCellChange(object sender, _IGRDisplayViewerEvents_SelectionCellChangeEvent e) => OnSelectionCellChange?.Invoke(sender, e);
        internal void RaiseOnStatusChange(object sender, EventArgs e) => OnStatusChange?.Invoke(sender, e);
        internal void RaiseOnCloseButtonClick(object sender, EventArgs e) => OnCloseButtonClick?.Invoke(sender, e);
        internal void RaiseOnCustomButtonClick(object sender, _IGRDisplayViewerEvents_CustomButtonClickEvent e) => OnCustomButtonClick?.Invoke(sender, e);
        internal void RaiseOnToolbarCommandClick(object sender, _IGRDisplayViewerEvents_ToolbarCommandClickEvent e) => OnToolbarCommandClick?.Invoke(sender, e);
        internal void RaiseOnBatchFetchRecord(object sender, EventArgs e) => OnBatchFetchRecord?.Invoke(sender, e);
    }
}
