// Plain stand-in for the report engine's ActiveX print viewer control, which cannot run here (no COM
// under Mono), so it is a Control rather than an AxHost and shows nothing. It only raises, as
// its .NET events, what the event multicaster hands to its RaiseOn* methods.
using System;
using System.Windows.Forms;

namespace Axgregn6Lib
{
    public class AxGRPrintViewer : Control
    {
        public event EventHandler OnClickEvent;
        public event EventHandler OnDblClick;
        public event _IGRPrintViewerEvents_KeyDownEventHandler OnKeyDownEvent;
        public event _IGRPrintViewerEvents_KeyPressEventHandler OnKeyPressEvent;
        public event _IGRPrintViewerEvents_KeyUpEventHandler OnKeyUpEvent;
        public event _IGRPrintViewerEvents_MouseDownEventHandler OnMouseDownEvent;
        public event _IGRPrintViewerEvents_MouseUpEventHandler OnMouseUpEvent;
        public event _IGRPrintViewerEvents_MouseMoveEventHandler OnMouseMoveEvent;
        public event _IGRPrintViewerEvents_CurPageChangeEventHandler OnCurPageChange;
        public event EventHandler OnStatusChange;
        public event _IGRPrintViewerEvents_RulerClickEventHandler OnRulerClick;
        public event _IGRPrintViewerEvents_RulerDblClickEventHandler OnRulerDblClick;
        public event EventHandler OnPageClick;
        public event EventHandler OnPageDblClick;
        public event EventHandler OnCloseButtonClick;
        public event _IGRPrintViewerEvents_CustomButtonClickEventHandler OnCustomButtonClick;
        public event _IGRPrintViewerEvents_ToolbarCommandClickEventHandler OnToolbarCommandClick;

        internal void RaiseOnClickEvent(object sender, EventArgs e) => OnClickEvent?.Invoke(sender, e);
        internal void RaiseOnDblClick(object sender, EventArgs e) => OnDblClick?.Invoke(sender, e);
        internal void RaiseOnKeyDownEvent(object sender, _IGRPrintViewerEvents_KeyDownEvent e) => OnKeyDownEvent?.Invoke(sender, e);
        internal void RaiseOnKeyPressEvent(object sender, _IGRPrintViewerEvents_KeyPressEvent e) => OnKeyPressEvent?.Invoke(sender, e);
        internal void RaiseOnKeyUpEvent(object sender, _IGRPrintViewerEvents_KeyUpEvent e) => OnKeyUpEvent?.Invoke(sender, e);
        internal void RaiseOnMouseDownEvent(object sender, _IGRPrintViewerEvents_MouseDownEvent e) => OnMouseDownEvent?.Invoke(sender, e);
        internal void RaiseOnMouseUpEvent(object sender, _IGRPrintViewerEvents_MouseUpEvent e) => OnMouseUpEvent?.Invoke(sender, e);
        internal void RaiseOnMouseMoveEvent(object sender, _IGRPrintViewerEvents_MouseMoveEvent e) => OnMouseMoveEvent?.Invoke(sender, e);
        internal void RaiseOnCurPageChange(object sender, _IGRPrintViewerEvents_CurPageChangeEvent e) => OnCurPageChange?.Invoke(sender, e);
        internal void RaiseOnStatusChange(object sender, EventArgs e) => OnStatusChange?.Invoke(sender, e);
        internal void RaiseOnRulerClick(object sender, _IGRPrintViewerEvents_RulerClickEvent e) => OnRulerClick?.Invoke(sender, e);
        internal void RaiseOnRulerDblClick(object sender, _IGRPrintViewerEvents_RulerDblClickEvent e) => OnRulerDblClick?.Invoke(sender, e);
        internal void RaiseOnPageClick(object sender, EventArgs e) => OnPageClick?.Invoke(sender, e);
        internal void RaiseOnPageDblClick(object sender, EventArgs e) => OnPageDblClick?.Invoke(sender, e);
        internal void RaiseOnCloseButtonClick(object sender, EventArgs e) => OnCloseButtonClick?.Invoke(sender, e);
        internal void RaiseOnCustomButtonClick(object sender, _IGRPrintViewerEvents_CustomButtonClickEvent e) => OnCustomButtonClick?.Invoke(sender, e);
        internal void RaiseOnToolbarCommandClick(object sender, _IGRPrintViewerEvents_ToolbarCommandClickEvent e) => OnToolbarCommandClick?.Invoke(sender, e);
    }
}
