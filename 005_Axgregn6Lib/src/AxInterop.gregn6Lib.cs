/*
 * Converts callbacks from the native report viewer's event interface into calls on the hosting
 * AxGRDisplayViewer control. The COM side calls a method on AxGRDisplayViewerEventMulticaster.
 * That method packs the native arguments into a new instance of the matching argument class
 * declared here, or into a bare EventArgs when the callback has no arguments. It then passes that
 * object, with the parent control as sender, to one of the parent's Raise methods. Each argument
 * object is built fresh for every callback and is never read back afterwards, so changes a handler
 * makes to its fields do not return to the native control.
 */
namespace Axgregn6Lib
{
    using System;
    
    
    /// <summary>
    ///  Event delegate for KeyDown event.
    /// </summary>
    public class _IGRDisplayViewerEvents_KeyDownEvent {
        
        /// <summary>
        /// Modifier keys held when the key went down, in the control's own shift-state enum rather
        /// than Windows Forms Keys; the field is public and writable, but the multicaster never
        /// reads it back.
        /// </summary>
        public gregn6Lib.GRShiftStates shift;

        /// <summary>
        /// Key code exactly as the native control reported it; no conversion to
        /// System.Windows.Forms.Keys happens anywhere in this type.
        /// </summary>
        public int key;

        /// <summary>
        /// Stores both arguments unchanged with no validation, so any shift or key value the
        /// control sends reaches handlers as is.
        /// </summary>
        public _IGRDisplayViewerEvents_KeyDownEvent(gregn6Lib.GRShiftStates shift, int key) {
            this.shift = shift;
            this.key = key;
        }
    }

    
    /// <summary>
    ///  Event delegate for KeyPress event.
    /// </summary>
    public class _IGRDisplayViewerEvents_KeyPressEvent {
        
        /// <summary>
        /// Signed byte, so the range is -128 to 127 and character codes above 127 arrive negative;
        /// for example -23 &amp; 0xFF gives 233.
        /// </summary>
        public sbyte key;

        /// <summary>
        /// Keeps the value's sign; nothing here widens or masks it.
        /// </summary>
        public _IGRDisplayViewerEvents_KeyPressEvent(sbyte key) {
            this.key = key;
        }
    }

    
    /// <summary>
    ///  Event delegate for KeyUp event.
    /// </summary>
    public class _IGRDisplayViewerEvents_KeyUpEvent {
        
        /// <summary>
        /// Same shape as the KeyDown arguments, so one handler body can serve both events if it
        /// only needs shift and key.
        /// </summary>
        public gregn6Lib.GRShiftStates shift;

        public int key;

        public _IGRDisplayViewerEvents_KeyUpEvent(gregn6Lib.GRShiftStates shift, int key) {
            this.shift = shift;
            this.key = key;
        }
    }

    
    /// <summary>
    ///  Event delegate for MouseDown event.
    /// </summary>
    public class _IGRDisplayViewerEvents_MouseDownEvent {
        
        /// <summary>
        /// The button whose state changed, in the control's own button enum rather than
        /// System.Windows.Forms.MouseButtons.
        /// </summary>
        public gregn6Lib.GRMouseButton button;

        public gregn6Lib.GRShiftStates shift;

        /// <summary>
        /// Pointer coordinates are passed through exactly as the control reported them, with no
        /// scaling or translation to form coordinates.
        /// </summary>
        public int xPos;

        public int yPos;

        public _IGRDisplayViewerEvents_MouseDownEvent(gregn6Lib.GRMouseButton button, gregn6Lib.GRShiftStates shift, int xPos, int yPos) {
            this.button = button;
            this.shift = shift;
            this.xPos = xPos;
            this.yPos = yPos;
        }
    }

    
    /// <summary>
    ///  Event delegate for MouseUp event.
    /// </summary>
    public class _IGRDisplayViewerEvents_MouseUpEvent {
        
        public gregn6Lib.GRMouseButton button;

        public gregn6Lib.GRShiftStates shift;

        public int xPos;

        public int yPos;

        public _IGRDisplayViewerEvents_MouseUpEvent(gregn6Lib.GRMouseButton button, gregn6Lib.GRShiftStates shift, int xPos, int yPos) {
            this.button = button;
            this.shift = shift;
            this.xPos = xPos;
            this.yPos = yPos;
        }
    }

    
    /// <summary>
    ///  Event delegate for MouseMove event.
    /// </summary>
    public class _IGRDisplayViewerEvents_MouseMoveEvent {
        
        /// <summary>
        /// Unlike MouseDown and MouseUp, move events carry no button field, so a handler that
        /// tracks dragging must remember the button from MouseDown.
        /// </summary>
        public gregn6Lib.GRShiftStates shift;

        public int xPos;

        public int yPos;

        public _IGRDisplayViewerEvents_MouseMoveEvent(gregn6Lib.GRShiftStates shift, int xPos, int yPos) {
            this.shift = shift;
            this.xPos = xPos;
            this.yPos = yPos;
        }
    }

    
    /// <summary>
    ///  Event delegate for ControlClick event.
    /// </summary>
    public class _IGRDisplayViewerEvents_ControlClickEvent {
        
        /// <summary>
        /// The report object that was clicked, held as the COM interface reference received from
        /// the native callback.
        /// </summary>
        public gregn6Lib.IGRControl pSender;

        public _IGRDisplayViewerEvents_ControlClickEvent(gregn6Lib.IGRControl pSender) {
            this.pSender = pSender;
        }
    }

    
    /// <summary>
    ///  Event delegate for ControlDblClick event.
    /// </summary>
    public class _IGRDisplayViewerEvents_ControlDblClickEvent {
        
        /// <summary>
        /// Carries the same single sender field as ControlClick; only the event that fires tells a
        /// single click from a double click.
        /// </summary>
        public gregn6Lib.IGRControl pSender;

        public _IGRDisplayViewerEvents_ControlDblClickEvent(gregn6Lib.IGRControl pSender) {
            this.pSender = pSender;
        }
    }

    
    /// <summary>
    ///  Event delegate for SectionClick event.
    /// </summary>
    public class _IGRDisplayViewerEvents_SectionClickEvent {
        
        /// <summary>
        /// The report section under the click, held as its COM interface reference.
        /// </summary>
        public gregn6Lib.IGRSection pSender;

        public _IGRDisplayViewerEvents_SectionClickEvent(gregn6Lib.IGRSection pSender) {
            this.pSender = pSender;
        }
    }

    
    /// <summary>
    ///  Event delegate for SectionDblClick event.
    /// </summary>
    public class _IGRDisplayViewerEvents_SectionDblClickEvent {
        
        public gregn6Lib.IGRSection pSender;

        public _IGRDisplayViewerEvents_SectionDblClickEvent(gregn6Lib.IGRSection pSender) {
            this.pSender = pSender;
        }
    }

    
    /// <summary>
    ///  Event delegate for ContentCellClick event.
    /// </summary>
    public class _IGRDisplayViewerEvents_ContentCellClickEvent {
        
        /// <summary>
        /// Content cells and title cells use different interface types, so a handler can work on
        /// the cell without casting.
        /// </summary>
        public gregn6Lib.IGRColumnContentCell pSender;

        public _IGRDisplayViewerEvents_ContentCellClickEvent(gregn6Lib.IGRColumnContentCell pSender) {
            this.pSender = pSender;
        }
    }

    
    /// <summary>
    ///  Event delegate for ContentCellDblClick event.
    /// </summary>
    public class _IGRDisplayViewerEvents_ContentCellDblClickEvent {
        
        public gregn6Lib.IGRColumnContentCell pSender;

        public _IGRDisplayViewerEvents_ContentCellDblClickEvent(gregn6Lib.IGRColumnContentCell pSender) {
            this.pSender = pSender;
        }
    }

    
    /// <summary>
    ///  Event delegate for TitleCellClick event.
    /// </summary>
    public class _IGRDisplayViewerEvents_TitleCellClickEvent {
        
        /// <summary>
        /// A column title cell rather than a content cell; both event pairs are raised separately
        /// by the multicaster.
        /// </summary>
        public gregn6Lib.IGRColumnTitleCell pSender;

        public _IGRDisplayViewerEvents_TitleCellClickEvent(gregn6Lib.IGRColumnTitleCell pSender) {
            this.pSender = pSender;
        }
    }

    
    /// <summary>
    ///  Event delegate for TitleCellDblClick event.
    /// </summary>
    public class _IGRDisplayViewerEvents_TitleCellDblClickEvent {
        
        public gregn6Lib.IGRColumnTitleCell pSender;

        public _IGRDisplayViewerEvents_TitleCellDblClickEvent(gregn6Lib.IGRColumnTitleCell pSender) {
            this.pSender = pSender;
        }
    }

    
    /// <summary>
    ///  Event delegate for ChartClickSeries event.
    /// </summary>
    public class _IGRDisplayViewerEvents_ChartClickSeriesEvent {
        
        /// <summary>
        /// The chart that was hit; the series and group indexes below identify the point within it.
        /// </summary>
        public gregn6Lib.IGRChart pSender;

        /// <summary>
        /// Series and group indexes are forwarded as plain ints with no range checks, so a handler
        /// must validate them before using them as indexes.
        /// </summary>
        public int seriesIndex;

        public int groupIndex;

        public _IGRDisplayViewerEvents_ChartClickSeriesEvent(gregn6Lib.IGRChart pSender, int seriesIndex, int groupIndex) {
            this.pSender = pSender;
            this.seriesIndex = seriesIndex;
            this.groupIndex = groupIndex;
        }
    }

    
    /// <summary>
    ///  Event delegate for ChartDblClickSeries event.
    /// </summary>
    public class _IGRDisplayViewerEvents_ChartDblClickSeriesEvent {
        
        public gregn6Lib.IGRChart pSender;

        public int seriesIndex;

        public int groupIndex;

        public _IGRDisplayViewerEvents_ChartDblClickSeriesEvent(gregn6Lib.IGRChart pSender, int seriesIndex, int groupIndex) {
            this.pSender = pSender;
            this.seriesIndex = seriesIndex;
            this.groupIndex = groupIndex;
        }
    }

    
    /// <summary>
    ///  Event delegate for ChartClickLegend event.
    /// </summary>
    public class _IGRDisplayViewerEvents_ChartClickLegendEvent {
        
        /// <summary>
        /// Legend clicks carry the same three fields as series clicks, so only the event that fires
        /// tells a legend hit from a series hit.
        /// </summary>
        public gregn6Lib.IGRChart pSender;

        public int seriesIndex;

        public int groupIndex;

        public _IGRDisplayViewerEvents_ChartClickLegendEvent(gregn6Lib.IGRChart pSender, int seriesIndex, int groupIndex) {
            this.pSender = pSender;
            this.seriesIndex = seriesIndex;
            this.groupIndex = groupIndex;
        }
    }

    
    /// <summary>
    ///  Event delegate for ChartDblClickLegend event.
    /// </summary>
    public class _IGRDisplayViewerEvents_ChartDblClickLegendEvent {
        
        public gregn6Lib.IGRChart pSender;

        public int seriesIndex;

        public int groupIndex;

        public _IGRDisplayViewerEvents_ChartDblClickLegendEvent(gregn6Lib.IGRChart pSender, int seriesIndex, int groupIndex) {
            this.pSender = pSender;
            this.seriesIndex = seriesIndex;
            this.groupIndex = groupIndex;
        }
    }

    
    /// <summary>
    ///  Event delegate for SelectionCellChange event.
    /// </summary>
    public class _IGRDisplayViewerEvents_SelectionCellChangeEvent {
        
        /// <summary>
        /// Row and column of the selection before the change; the new selection is not part of
        /// these arguments.
        /// </summary>
        public int oldRow;

        public int oldCol;

        public _IGRDisplayViewerEvents_SelectionCellChangeEvent(int oldRow, int oldCol) {
            this.oldRow = oldRow;
            this.oldCol = oldCol;
        }
    }

    
    /// <summary>
    ///  Event delegate for CustomButtonClick event.
    /// </summary>
    public class _IGRDisplayViewerEvents_CustomButtonClickEvent {
        
        /// <summary>
        /// Identifier of the custom button, forwarded unchanged from the native callback.
        /// </summary>
        public int btnID;

        public _IGRDisplayViewerEvents_CustomButtonClickEvent(int btnID) {
            this.btnID = btnID;
        }
    }

    
    /// <summary>
    ///  Event delegate for ToolbarCommandClick event.
    /// </summary>
    public class _IGRDisplayViewerEvents_ToolbarCommandClickEvent {
        
        /// <summary>
        /// Which toolbar command was clicked, as the control's second tool-control enum.
        /// </summary>
        public gregn6Lib.GRToolControlType2 controlType;

        public _IGRDisplayViewerEvents_ToolbarCommandClickEvent(gregn6Lib.GRToolControlType2 controlType) {
            this.controlType = controlType;
        }
    }

    
    /// <summary>
    /// ClassInterfaceType.None stops COM interop from generating a class interface, so the only
    /// interface exposed to COM is the explicitly implemented _IGRDisplayViewerEvents sink.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class AxGRDisplayViewerEventMulticaster : gregn6Lib._IGRDisplayViewerEvents {
        
        /// <summary>
        /// Set once in the constructor and never reassigned; every callback dereferences it, so a
        /// null parent throws NullReferenceException on the first event.
        /// </summary>
        private AxGRDisplayViewer parent;

        /// <summary>
        /// Binds the sink to one control instance; every event from this sink is raised on that
        /// control, with that control as sender.
        /// </summary>
        public AxGRDisplayViewerEventMulticaster(AxGRDisplayViewer parent) {
            this.parent = parent;
        }
        
        /// <summary>
        /// Callbacks without arguments allocate a new EventArgs on each call rather than sharing
        /// EventArgs.Empty.
        /// </summary>
        public virtual void Click() {
            System.EventArgs e = new System.EventArgs();
            parent.RaiseOnClickEvent(parent, e);
        }
        
        /// <summary>
        /// The double-click raise method drops the Event suffix that the single-click one uses; the
        /// two must stay paired with the parent's member names.
        /// </summary>
        public virtual void DblClick() {
            System.EventArgs e = new System.EventArgs();
            parent.RaiseOnDblClick(parent, e);
        }
        
        /// <summary>
        /// Every callback is virtual, so a subclass can intercept, filter or alter arguments before
        /// they reach the parent's Raise method.
        /// </summary>
        public virtual void KeyDown(gregn6Lib.GRShiftStates shift, int key) {
            _IGRDisplayViewerEvents_KeyDownEvent e = new _IGRDisplayViewerEvents_KeyDownEvent(shift, key);
            parent.RaiseOnKeyDownEvent(parent, e);
        }
        
        /// <summary>
        /// The signed byte from the native side goes into the argument object with no masking; see
        /// the KeyPress field.
        /// </summary>
        public virtual void KeyPress(sbyte key) {
            _IGRDisplayViewerEvents_KeyPressEvent e = new _IGRDisplayViewerEvents_KeyPressEvent(key);
            parent.RaiseOnKeyPressEvent(parent, e);
        }
        
        public virtual void KeyUp(gregn6Lib.GRShiftStates shift, int key) {
            _IGRDisplayViewerEvents_KeyUpEvent e = new _IGRDisplayViewerEvents_KeyUpEvent(shift, key);
            parent.RaiseOnKeyUpEvent(parent, e);
        }
        
        /// <summary>
        /// Mouse down and up build separate argument types with identical fields, so handlers
        /// cannot share one typed signature.
        /// </summary>
        public virtual void MouseDown(gregn6Lib.GRMouseButton button, gregn6Lib.GRShiftStates shift, int xPos, int yPos) {
            _IGRDisplayViewerEvents_MouseDownEvent e = new _IGRDisplayViewerEvents_MouseDownEvent(button, shift, xPos, yPos);
            parent.RaiseOnMouseDownEvent(parent, e);
        }
        
        public virtual void MouseUp(gregn6Lib.GRMouseButton button, gregn6Lib.GRShiftStates shift, int xPos, int yPos) {
            _IGRDisplayViewerEvents_MouseUpEvent e = new _IGRDisplayViewerEvents_MouseUpEvent(button, shift, xPos, yPos);
            parent.RaiseOnMouseUpEvent(parent, e);
        }
        
        /// <summary>
        /// Raised for each move the control reports; each call allocates one argument object.
        /// </summary>
        public virtual void MouseMove(gregn6Lib.GRShiftStates shift, int xPos, int yPos) {
            _IGRDisplayViewerEvents_MouseMoveEvent e = new _IGRDisplayViewerEvents_MouseMoveEvent(shift, xPos, yPos);
            parent.RaiseOnMouseMoveEvent(parent, e);
        }
        
        /// <summary>
        /// The sender object is wrapped, not inspected; a null pSender would reach handlers as
        /// null.
        /// </summary>
        public virtual void ControlClick(gregn6Lib.IGRControl pSender) {
            _IGRDisplayViewerEvents_ControlClickEvent e = new _IGRDisplayViewerEvents_ControlClickEvent(pSender);
            parent.RaiseOnControlClick(parent, e);
        }
        
        public virtual void ControlDblClick(gregn6Lib.IGRControl pSender) {
            _IGRDisplayViewerEvents_ControlDblClickEvent e = new _IGRDisplayViewerEvents_ControlDblClickEvent(pSender);
            parent.RaiseOnControlDblClick(parent, e);
        }
        
        /// <summary>
        /// Section clicks follow the same wrap-and-forward path as control clicks.
        /// </summary>
        public virtual void SectionClick(gregn6Lib.IGRSection pSender) {
            _IGRDisplayViewerEvents_SectionClickEvent e = new _IGRDisplayViewerEvents_SectionClickEvent(pSender);
            parent.RaiseOnSectionClick(parent, e);
        }
        
        public virtual void SectionDblClick(gregn6Lib.IGRSection pSender) {
            _IGRDisplayViewerEvents_SectionDblClickEvent e = new _IGRDisplayViewerEvents_SectionDblClickEvent(pSender);
            parent.RaiseOnSectionDblClick(parent, e);
        }
        
        /// <summary>
        /// The content-cell callbacks differ from the title-cell ones only in argument type and
        /// target raise method.
        /// </summary>
        public virtual void ContentCellClick(gregn6Lib.IGRColumnContentCell pSender) {
            _IGRDisplayViewerEvents_ContentCellClickEvent e = new _IGRDisplayViewerEvents_ContentCellClickEvent(pSender);
            parent.RaiseOnContentCellClick(parent, e);
        }
        
        public virtual void ContentCellDblClick(gregn6Lib.IGRColumnContentCell pSender) {
            _IGRDisplayViewerEvents_ContentCellDblClickEvent e = new _IGRDisplayViewerEvents_ContentCellDblClickEvent(pSender);
            parent.RaiseOnContentCellDblClick(parent, e);
        }
        
        public virtual void TitleCellClick(gregn6Lib.IGRColumnTitleCell pSender) {
            _IGRDisplayViewerEvents_TitleCellClickEvent e = new _IGRDisplayViewerEvents_TitleCellClickEvent(pSender);
            parent.RaiseOnTitleCellClick(parent, e);
        }
        
        public virtual void TitleCellDblClick(gregn6Lib.IGRColumnTitleCell pSender) {
            _IGRDisplayViewerEvents_TitleCellDblClickEvent e = new _IGRDisplayViewerEvents_TitleCellDblClickEvent(pSender);
            parent.RaiseOnTitleCellDblClick(parent, e);
        }
        
        /// <summary>
        /// The three chart-series values are copied into the argument object in the order the
        /// callback received them.
        /// </summary>
        public virtual void ChartClickSeries(gregn6Lib.IGRChart pSender, int seriesIndex, int groupIndex) {
            _IGRDisplayViewerEvents_ChartClickSeriesEvent e = new _IGRDisplayViewerEvents_ChartClickSeriesEvent(pSender, seriesIndex, groupIndex);
            parent.RaiseOnChartClickSeries(parent, e);
        }
        
        public virtual void ChartDblClickSeries(gregn6Lib.IGRChart pSender, int seriesIndex, int groupIndex) {
            _IGRDisplayViewerEvents_ChartDblClickSeriesEvent e = new _IGRDisplayViewerEvents_ChartDblClickSeriesEvent(pSender, seriesIndex, groupIndex);
            parent.RaiseOnChartDblClickSeries(parent, e);
        }
        
        /// <summary>
        /// The legend callbacks mirror the series callbacks but raise distinct events on the
        /// parent.
        /// </summary>
        public virtual void ChartClickLegend(gregn6Lib.IGRChart pSender, int seriesIndex, int groupIndex) {
            _IGRDisplayViewerEvents_ChartClickLegendEvent e = new _IGRDisplayViewerEvents_ChartClickLegendEvent(pSender, seriesIndex, groupIndex);
            parent.RaiseOnChartClickLegend(parent, e);
        }
        
        public virtual void ChartDblClickLegend(gregn6Lib.IGRChart pSender, int seriesIndex, int groupIndex) {
            _IGRDisplayViewerEvents_ChartDblClickLegendEvent e = new _IGRDisplayViewerEvents_ChartDblClickLegendEvent(pSender, seriesIndex, groupIndex);
            parent.RaiseOnChartDblClickLegend(parent, e);
        }
        
        /// <summary>
        /// Carries no data, so a handler must query the control itself to learn the new column
        /// layout.
        /// </summary>
        public virtual void ColumnLayoutChange() {
            System.EventArgs e = new System.EventArgs();
            parent.RaiseOnColumnLayoutChange(parent, e);
        }
        
        /// <summary>
        /// Only the previous cell is passed; the current selection has to be read from the control
        /// when the event fires.
        /// </summary>
        public virtual void SelectionCellChange(int oldRow, int oldCol) {
            _IGRDisplayViewerEvents_SelectionCellChangeEvent e = new _IGRDisplayViewerEvents_SelectionCellChangeEvent(oldRow, oldCol);
            parent.RaiseOnSelectionCellChange(parent, e);
        }
        
        /// <summary>
        /// No details of the new status are passed; the event only signals that a change happened.
        /// </summary>
        public virtual void StatusChange() {
            System.EventArgs e = new System.EventArgs();
            parent.RaiseOnStatusChange(parent, e);
        }
        
        /// <summary>
        /// Forwards the close-button press as an event; nothing here closes or hides anything
        /// itself.
        /// </summary>
        public virtual void CloseButtonClick() {
            System.EventArgs e = new System.EventArgs();
            parent.RaiseOnCloseButtonClick(parent, e);
        }
        
        /// <summary>
        /// The button identifier is the only data, so handlers usually branch on btnID.
        /// </summary>
        public virtual void CustomButtonClick(int btnID) {
            _IGRDisplayViewerEvents_CustomButtonClickEvent e = new _IGRDisplayViewerEvents_CustomButtonClickEvent(btnID);
            parent.RaiseOnCustomButtonClick(parent, e);
        }
        
        /// <summary>
        /// Only the command type is passed; nothing here changes the command the control runs
        /// itself.
        /// </summary>
        public virtual void ToolbarCommandClick(gregn6Lib.GRToolControlType2 controlType) {
            _IGRDisplayViewerEvents_ToolbarCommandClickEvent e = new _IGRDisplayViewerEvents_ToolbarCommandClickEvent(controlType);
            parent.RaiseOnToolbarCommandClick(parent, e);
        }
        
        /// <summary>
        /// Passes only a fresh EventArgs, so nothing in the arguments tells the handler which
        /// records or how many are wanted.
        /// </summary>
        public virtual void BatchFetchRecord() {
            System.EventArgs e = new System.EventArgs();
            parent.RaiseOnBatchFetchRecord(parent, e);
        }
    }
}
