/*
 * Forwards report-engine event callbacks to optional .NET delegates. The class implements
 * _IGridppReportEvents. Each of its methods checks the matching public delegate field and, if one
 * is assigned, invokes it with the callback's arguments unchanged; an unassigned field turns that
 * callback into a no-op. The internal constructor starts every delegate as null and m_dwCookie as
 * zero, so callbacks that arrive before a delegate is set are silently dropped. The fields are
 * public shared state: assigning or clearing one takes effect on the next callback.
 */
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
namespace gregn6Lib
{
        /// <summary>
        /// ClassInterfaceType.None stops COM interop from generating a class interface, so COM
        /// clients reach this object only through the interfaces it implements. FHidden marks the
        /// type as hidden in type-library browsers.
        /// </summary>
        [ClassInterface(ClassInterfaceType.None)]
        [TypeLibType(TypeLibTypeFlags.FHidden)]
	public sealed class _IGridppReportEvents_SinkHelper : _IGridppReportEvents
	{
		/// <summary>
		/// There is one field per interface method, each holding the handler for that callback.
		/// Delegates are multicast, so a field built by combining several handlers invokes them all
		/// in order.
		/// </summary>
		public _IGridppReportEvents_InitializeEventHandler m_InitializeDelegate;
		public _IGridppReportEvents_FetchRecordEventHandler m_FetchRecordDelegate;
		public _IGridppReportEvents_BeforePostRecordEventHandler m_BeforePostRecordDelegate;
		public _IGridppReportEvents_BeforeSortEventHandler m_BeforeSortDelegate;
		public _IGridppReportEvents_RuntimeErrorEventHandler m_RuntimeErrorDelegate;
		public _IGridppReportEvents_ProcessBeginEventHandler m_ProcessBeginDelegate;
		public _IGridppReportEvents_ProcessEndEventHandler m_ProcessEndDelegate;
		public _IGridppReportEvents_GroupBeginEventHandler m_GroupBeginDelegate;
		public _IGridppReportEvents_GroupEndEventHandler m_GroupEndDelegate;
		public _IGridppReportEvents_ProcessRecordEventHandler m_ProcessRecordDelegate;
		public _IGridppReportEvents_GeneratePagesBeginEventHandler m_GeneratePagesBeginDelegate;
		public _IGridppReportEvents_GeneratePagesEndEventHandler m_GeneratePagesEndDelegate;
		public _IGridppReportEvents_PageProcessRecordEventHandler m_PageProcessRecordDelegate;
		public _IGridppReportEvents_PageStartEventHandler m_PageStartDelegate;
		public _IGridppReportEvents_PageEndEventHandler m_PageEndDelegate;
		public _IGridppReportEvents_SectionFormatEventHandler m_SectionFormatDelegate;
		public _IGridppReportEvents_FieldGetDisplayTextEventHandler m_FieldGetDisplayTextDelegate;
		public _IGridppReportEvents_TextBoxGetDisplayTextEventHandler m_TextBoxGetDisplayTextDelegate;
		public _IGridppReportEvents_ControlCustomDrawEventHandler m_ControlCustomDrawDelegate;
		public _IGridppReportEvents_ChartRequestDataEventHandler m_ChartRequestDataDelegate;
		public _IGridppReportEvents_PrintBeginEventHandler m_PrintBeginDelegate;
		public _IGridppReportEvents_PrintEndEventHandler m_PrintEndDelegate;
		public _IGridppReportEvents_PrintPageEventHandler m_PrintPageDelegate;
		public _IGridppReportEvents_PrintAbortedEventHandler m_PrintAbortedDelegate;
		public _IGridppReportEvents_ExportBeginEventHandler m_ExportBeginDelegate;
		public _IGridppReportEvents_ExportEndEventHandler m_ExportEndDelegate;
		public _IGridppReportEvents_ShowPreviewWndEventHandler m_ShowPreviewWndDelegate;
		public _IGridppReportEvents_ShowDesignerWndEventHandler m_ShowDesignerWndDelegate;
		public _IGridppReportEvents_HyperlinkClickEventHandler m_HyperlinkClickDelegate;
		/// <summary>
		/// The constructor sets this integer to zero; none of the methods here read or change it.
		/// </summary>
		public int m_dwCookie;
		#region IGridppReportEvents Members
		public void Initialize()
		{
			// This null check is what makes an unsubscribed event harmless, since invoking a null
			// delegate would throw NullReferenceException back into the caller.
			if (m_InitializeDelegate != null)
			{
				m_InitializeDelegate();
				return;
			}
		}
		public void FetchRecord()
		{
			if (m_FetchRecordDelegate != null)
			{
				m_FetchRecordDelegate();
				return;
			}
		}
		public void BeforePostRecord()
		{
			if (m_BeforePostRecordDelegate != null)
			{
				m_BeforePostRecordDelegate();
				return;
			}
		}
		/// <summary>
		/// Arguments are passed straight through. BeforeSort hands the handler the same string it
		/// received, and because strings are immutable the handler cannot alter the caller's value.
		/// </summary>
		public void BeforeSort(string a)
		{
			if (m_BeforeSortDelegate != null)
			{
				m_BeforeSortDelegate(a);
				return;
			}
		}
		/// <summary>
		/// An exception thrown by the handler is not caught here, so it propagates out of
		/// RuntimeError to whoever raised the callback.
		/// </summary>
		public void RuntimeError(int a,string b)
		{
			if (m_RuntimeErrorDelegate != null)
			{
				m_RuntimeErrorDelegate(a,b);
				return;
			}
		}
		public void ProcessBegin()
		{
			if (m_ProcessBeginDelegate != null)
			{
				m_ProcessBeginDelegate();
				return;
			}
		}
		public void ProcessEnd()
		{
			if (m_ProcessEndDelegate != null)
			{
				m_ProcessEndDelegate();
				return;
			}
		}
		/// <summary>
		/// The handler receives the same IGRGroup reference the caller passed, so any change it
		/// makes through that interface acts on the caller's object.
		/// </summary>
		public void GroupBegin(IGRGroup a)
		{
			if (m_GroupBeginDelegate != null)
			{
				m_GroupBeginDelegate(a);
				return;
			}
		}
		public void GroupEnd(IGRGroup a)
		{
			if (m_GroupEndDelegate != null)
			{
				m_GroupEndDelegate(a);
				return;
			}
		}
		public void ProcessRecord()
		{
			if (m_ProcessRecordDelegate != null)
			{
				m_ProcessRecordDelegate();
				return;
			}
		}
		public void GeneratePagesBegin()
		{
			if (m_GeneratePagesBeginDelegate != null)
			{
				m_GeneratePagesBeginDelegate();
				return;
			}
		}
		public void GeneratePagesEnd()
		{
			if (m_GeneratePagesEndDelegate != null)
			{
				m_GeneratePagesEndDelegate();
				return;
			}
		}
		public void PageProcessRecord()
		{
			if (m_PageProcessRecordDelegate != null)
			{
				m_PageProcessRecordDelegate();
				return;
			}
		}
		public void PageStart()
		{
			if (m_PageStartDelegate != null)
			{
				m_PageStartDelegate();
				return;
			}
		}
		public void PageEnd()
		{
			if (m_PageEndDelegate != null)
			{
				m_PageEndDelegate();
				return;
			}
		}
		public void SectionFormat(IGRSection a)
		{
			if (m_SectionFormatDelegate != null)
			{
				m_SectionFormatDelegate(a);
				return;
			}
		}
		/// <summary>
		/// The method returns void and its argument is not by ref, so any result a handler produces
		/// must go through the IGRField object it is given.
		/// </summary>
		public void FieldGetDisplayText(IGRField a)
		{
			if (m_FieldGetDisplayTextDelegate != null)
			{
				m_FieldGetDisplayTextDelegate(a);
				return;
			}
		}
		public void TextBoxGetDisplayText(IGRTextBox a)
		{
			if (m_TextBoxGetDisplayTextDelegate != null)
			{
				m_TextBoxGetDisplayTextDelegate(a);
				return;
			}
		}
		/// <summary>
		/// Both arguments go to the handler in their original order: the control first, then the
		/// graphics object.
		/// </summary>
		public void ControlCustomDraw(IGRControl a,IGRGraphics b)
		{
			if (m_ControlCustomDrawDelegate != null)
			{
				m_ControlCustomDrawDelegate(a,b);
				return;
			}
		}
		public void ChartRequestData(IGRChart a)
		{
			if (m_ChartRequestDataDelegate != null)
			{
				m_ChartRequestDataDelegate(a);
				return;
			}
		}
		public void PrintBegin()
		{
			if (m_PrintBeginDelegate != null)
			{
				m_PrintBeginDelegate();
				return;
			}
		}
		public void PrintEnd()
		{
			if (m_PrintEndDelegate != null)
			{
				m_PrintEndDelegate();
				return;
			}
		}
		/// <summary>
		/// The page integer is passed by value, so the handler gets a copy and changing it does not
		/// reach the caller.
		/// </summary>
		public void PrintPage(int a)
		{
			if (m_PrintPageDelegate != null)
			{
				m_PrintPageDelegate(a);
				return;
			}
		}
		public void PrintAborted()
		{
			if (m_PrintAbortedDelegate != null)
			{
				m_PrintAbortedDelegate();
				return;
			}
		}
		public void ExportBegin(IGRExportOption a)
		{
			if (m_ExportBeginDelegate != null)
			{
				m_ExportBeginDelegate(a);
				return;
			}
		}
		public void ExportEnd(IGRExportOption a)
		{
			if (m_ExportEndDelegate != null)
			{
				m_ExportEndDelegate(a);
				return;
			}
		}
		public void ShowPreviewWnd(GRPrintViewer a)
		{
			if (m_ShowPreviewWndDelegate != null)
			{
				m_ShowPreviewWndDelegate(a);
				return;
			}
		}
		/// <summary>
		/// The parameter is typed object, so the handler must cast it to whatever it expects; the
		/// sink passes it on without checking its type.
		/// </summary>
		public void ShowDesignerWnd(object a)
		{
			if (m_ShowDesignerWndDelegate != null)
			{
				m_ShowDesignerWndDelegate(a);
				return;
			}
		}
		/// <summary>
		/// All three arguments are forwarded as received. The bool is passed by value, so a handler
		/// that sets it has no effect on the caller.
		/// </summary>
		public void HyperlinkClick(IGRControl a,string b,bool c)
		{
			if (m_HyperlinkClickDelegate != null)
			{
				m_HyperlinkClickDelegate(a,b,c);
				return;
			}
		}
		#endregion
		/// <summary>
		/// The constructor is internal, so only code in this assembly can create a sink. The
		/// explicit null and zero assignments equal the defaults the runtime already gives fields;
		/// they spell out the starting state, in which every callback is ignored.
		/// </summary>
		internal _IGridppReportEvents_SinkHelper()
		{
			m_dwCookie = 0;
			m_InitializeDelegate = null;
			m_FetchRecordDelegate = null;
			m_BeforePostRecordDelegate = null;
			m_BeforeSortDelegate = null;
			m_RuntimeErrorDelegate = null;
			m_ProcessBeginDelegate = null;
			m_ProcessEndDelegate = null;
			m_GroupBeginDelegate = null;
			m_GroupEndDelegate = null;
			m_ProcessRecordDelegate = null;
			m_GeneratePagesBeginDelegate = null;
			m_GeneratePagesEndDelegate = null;
			m_PageProcessRecordDelegate = null;
			m_PageStartDelegate = null;
			m_PageEndDelegate = null;
			m_SectionFormatDelegate = null;
			m_FieldGetDisplayTextDelegate = null;
			m_TextBoxGetDisplayTextDelegate = null;
			m_ControlCustomDrawDelegate = null;
			m_ChartRequestDataDelegate = null;
			m_PrintBeginDelegate = null;
			m_PrintEndDelegate = null;
			m_PrintPageDelegate = null;
			m_PrintAbortedDelegate = null;
			m_ExportBeginDelegate = null;
			m_ExportEndDelegate = null;
			m_ShowPreviewWndDelegate = null;
			m_ShowDesignerWndDelegate = null;
			m_HyperlinkClickDelegate = null;
		}
	}
}
