// Plain stand-in for the report engine's ActiveX designer control, which cannot run here (no COM
// under Mono), so it is a Control rather than an AxHost and shows nothing. It only raises, as
// its .NET events, what the event multicaster hands to its RaiseOn* methods.
using System;
using System.Windows.Forms;

namespace Axgrdes6Lib
{
    public class AxGRDesigner : Control
    {
        public event EventHandler OnLayoutPanelContextMenu;
        public event EventHandler OnInspectorContextMenu;
        public event EventHandler OnExplorerContextMenu;
        public event EventHandler OnInspectorChange;
        public event EventHandler OnDataChange;
        public event EventHandler OnOpenReport;
        public event EventHandler OnSaveReport;
        public event _IGRDesignerEvents_BeforeDoActionEventHandler OnBeforeDoAction;
        public event _IGRDesignerEvents_RequestDataEventHandler OnRequestData;

        internal void RaiseOnLayoutPanelContextMenu(object sender, EventArgs e) => OnLayoutPanelContextMenu?.Invoke(sender, e);
        internal void RaiseOnInspectorContextMenu(object sender, EventArgs e) => OnInspectorContextMenu?.Invoke(sender, e);
        internal void RaiseOnExplorerContextMenu(object sender, EventArgs e) => OnExplorerContextMenu?.Invoke(sender, e);
        internal void RaiseOnInspectorChange(object sender, EventArgs e) => OnInspectorChange?.Invoke(sender, e);
        internal void RaiseOnDataChange(object sender, EventArgs e) => OnDataChange?.Invoke(sender, e);
        internal void RaiseOnOpenReport(object sender, EventArgs e) => OnOpenReport?.Invoke(sender, e);
        internal void RaiseOnSaveReport(object sender, EventArgs e) => OnSaveReport?.Invoke(sender, e);
        internal void RaiseOnBeforeDoAction(object sender, _IGRDesignerEvents_BeforeDoActionEvent e) => OnBeforeDoAction?.Invoke(sender, e);
        internal void RaiseOnRequestData(object sender, _IGRDesignerEvents_RequestDataEvent e) => OnRequestData?.Invoke(sender, e);
    }
}
