namespace gregn6Lib
{

    // This file contains an implementation of the _IGRPrintViewerEvents interface,
    // used to handle events raised by the COM object.
    // This file contains a sink helper implementation for _IGRPrintViewerEvents.
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class _IGRPrintViewerEvents_SinkHelper : _IGRPrintViewerEvents
    {
        // This class implements a sink helper for the event interface _IGRPrintViewerEvents.
        public _IGRPrintViewerEvents_ClickEventHandler m_ClickDelegate;
        /// <summary>
        /// Each field holds at most the one handler a caller stores in it; the methods below invoke
        /// whatever the field holds at the moment the event arrives.
        /// </summary>
        public _IGRPrintViewerEvents_DblClickEventHandler m_DblClickDelegate;
        public _IGRPrintViewerEvents_KeyDownEventHandler m_KeyDownDelegate;
        public _IGRPrintViewerEvents_KeyPressEventHandler m_KeyPressDelegate;
        public _IGRPrintViewerEvents_KeyUpEventHandler m_KeyUpDelegate;
        public _IGRPrintViewerEvents_MouseDownEventHandler m_MouseDownDelegate;
        public _IGRPrintViewerEvents_MouseUpEventHandler m_MouseUpDelegate;
        public _IGRPrintViewerEvents_MouseMoveEventHandler m_MouseMoveDelegate;
        public _IGRPrintViewerEvents_CurPageChangeEventHandler m_CurPageChangeDelegate;
        public _IGRPrintViewerEvents_StatusChangeEventHandler m_StatusChangeDelegate;
        public _IGRPrintViewerEvents_RulerClickEventHandler m_RulerClickDelegate;
        public _IGRPrintViewerEvents_RulerDblClickEventHandler m_RulerDblClickDelegate;
        public _IGRPrintViewerEvents_PageClickEventHandler m_PageClickDelegate;
        public _IGRPrintViewerEvents_PageDblClickEventHandler m_PageDblClickDelegate;
        public _IGRPrintViewerEvents_CloseButtonClickEventHandler m_CloseButtonClickDelegate;
        public _IGRPrintViewerEvents_CustomButtonClickEventHandler m_CustomButtonClickDelegate;
        public _IGRPrintViewerEvents_ToolbarCommandClickEventHandler m_ToolbarCommandClickDelegate;

        /// <summary>
        /// Set to 0 in the constructor and only read or written by code outside this class; the
        /// helper itself never inspects it, so its meaning is defined by whoever stores it.
        /// </summary>
        public int m_dwCookie;

        //Entry point for Click callback on interface _IGRPrintViewerEvents
        public void Click()
        {
            // A null check before each call means an event with no subscriber returns silently
            // rather than throwing NullReferenceException back into the COM caller.
            if ((this.m_ClickDelegate != null))
            {
                // Any exception thrown by the handler is not caught here and propagates out of
                // this method to the control that raised the event.
                this.m_ClickDelegate();
            }
            return;
        }

        //Entry point for DblClick callback on interface _IGRPrintViewerEvents
        public void DblClick()
        {
            if ((this.m_DblClickDelegate != null))
            {
                this.m_DblClickDelegate();
            }
            return;
        }

        //Entry point for KeyDown callback on interface _IGRPrintViewerEvents
        public void KeyDown(gregn6Lib.GRShiftStates a, int b)
        {
            // The shift state and the int are passed on unchanged in the order received, so a
            // handler sees exactly the two values the control supplied.
            if ((this.m_KeyDownDelegate != null))
            {
                this.m_KeyDownDelegate(a, b);
            }
            return;
        }

        //Entry point for KeyPress callback on interface _IGRPrintViewerEvents
        public void KeyPress(sbyte a)
        {
            // The key value arrives as sbyte, so it is signed and covers -128 to 127; it is
            // forwarded without conversion.
            if ((this.m_KeyPressDelegate != null))
            {
                this.m_KeyPressDelegate(a);
            }
            return;
        }

        //Entry point for KeyUp callback on interface _IGRPrintViewerEvents
        public void KeyUp(gregn6Lib.GRShiftStates a, int b)
        {
            if ((this.m_KeyUpDelegate != null))
            {
                this.m_KeyUpDelegate(a, b);
            }
            return;
        }

        //Entry point for MouseDown callback on interface _IGRPrintViewerEvents
        public void MouseDown(gregn6Lib.GRMouseButton a, gregn6Lib.GRShiftStates b, int c, int d)
        {
            // All four arguments are forwarded unchanged and in order, so any coordinate system or
            // units belong to the control and the handler, not to this class.
            if ((this.m_MouseDownDelegate != null))
            {
                this.m_MouseDownDelegate(a, b, c, d);
            }
            return;
        }

        //Entry point for MouseUp callback on interface _IGRPrintViewerEvents
        public void MouseUp(gregn6Lib.GRMouseButton a, gregn6Lib.GRShiftStates b, int c, int d)
        {
            if ((this.m_MouseUpDelegate != null))
            {
                this.m_MouseUpDelegate(a, b, c, d);
            }
            return;
        }

        //Entry point for MouseMove callback on interface _IGRPrintViewerEvents
        public void MouseMove(gregn6Lib.GRShiftStates a, int b, int c)
        {
            // Unlike MouseDown and MouseUp, this callback carries no button argument, only the
            // shift state and two ints.
            if ((this.m_MouseMoveDelegate != null))
            {
                this.m_MouseMoveDelegate(a, b, c);
            }
            return;
        }

        //Entry point for CurPageChange callback on interface _IGRPrintViewerEvents
        public void CurPageChange(int a)
        {
            // The page number is forwarded as given, with no range check, so a handler must accept
            // whatever value the control sends.
            if ((this.m_CurPageChangeDelegate != null))
            {
                this.m_CurPageChangeDelegate(a);
            }
            return;
        }

        //Entry point for StatusChange callback on interface _IGRPrintViewerEvents
        public void StatusChange()
        {
            if ((this.m_StatusChangeDelegate != null))
            {
                this.m_StatusChangeDelegate();
            }
            return;
        }

        //Entry point for RulerClick callback on interface _IGRPrintViewerEvents
        public void RulerClick(bool a)
        {
            // The bool argument is passed through unchanged; its meaning is defined by the control
            // and the handler, not here.
            if ((this.m_RulerClickDelegate != null))
            {
                this.m_RulerClickDelegate(a);
            }
            return;
        }

        //Entry point for RulerDblClick callback on interface _IGRPrintViewerEvents
        public void RulerDblClick(bool a)
        {
            if ((this.m_RulerDblClickDelegate != null))
            {
                this.m_RulerDblClickDelegate(a);
            }
            return;
        }

        //Entry point for PageClick callback on interface _IGRPrintViewerEvents
        public void PageClick()
        {
            if ((this.m_PageClickDelegate != null))
            {
                this.m_PageClickDelegate();
            }
            return;
        }

        //Entry point for PageDblClick callback on interface _IGRPrintViewerEvents
        public void PageDblClick()
        {
            if ((this.m_PageDblClickDelegate != null))
            {
                this.m_PageDblClickDelegate();
            }
            return;
        }

        //Entry point for CloseButtonClick callback on interface _IGRPrintViewerEvents
        public void CloseButtonClick()
        {
            if ((this.m_CloseButtonClickDelegate != null))
            {
                this.m_CloseButtonClickDelegate();
            }
            return;
        }

        //Entry point for CustomButtonClick callback on interface _IGRPrintViewerEvents
        public void CustomButtonClick(int a)
        {
            // The int identifying the custom button is forwarded unchecked, so unknown or
            // duplicate values reach the handler as is.
            if ((this.m_CustomButtonClickDelegate != null))
            {
                this.m_CustomButtonClickDelegate(a);
            }
            return;
        }

        //Entry point for ToolbarCommandClick callback on interface _IGRPrintViewerEvents
        public void ToolbarCommandClick(gregn6Lib.GRToolControlType a)
        {
            // The GRToolControlType value is forwarded unvalidated, so it may hold a number that
            // names no defined enum member.
            if ((this.m_ToolbarCommandClickDelegate != null))
            {
                this.m_ToolbarCommandClickDelegate(a);
            }
            return;
        }

        /// <summary>
        /// Internal, so only code in this assembly can create a sink; the fields start null, so
        /// every callback is a no-op until a handler is assigned.
        /// </summary>
        internal _IGRPrintViewerEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_ClickDelegate = null;
            this.m_DblClickDelegate = null;
            this.m_KeyDownDelegate = null;
            this.m_KeyPressDelegate = null;
            this.m_KeyUpDelegate = null;
            this.m_MouseDownDelegate = null;
            this.m_MouseUpDelegate = null;
            this.m_MouseMoveDelegate = null;
            this.m_CurPageChangeDelegate = null;
            this.m_StatusChangeDelegate = null;
            this.m_RulerClickDelegate = null;
            this.m_RulerDblClickDelegate = null;
            this.m_PageClickDelegate = null;
            this.m_PageDblClickDelegate = null;
            this.m_CloseButtonClickDelegate = null;
            this.m_CustomButtonClickDelegate = null;
            this.m_ToolbarCommandClickDelegate = null;
        }
    }
}
