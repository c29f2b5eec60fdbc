/*
 * Forwards designer events into .NET: the multicaster implements grdes6Lib._IGRDesignerEvents, and
 * each of its methods wraps its arguments in an event-args object (a fresh EventArgs when there
 * are none) and passes it to the matching RaiseOn method of the AxGRDesigner it was built with,
 * using that control as the sender. The two argument classes each carry the single value of a
 * method that takes one, and the two delegates give their handlers a signature.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;
#pragma warning disable 108

namespace Axgrdes6Lib
{
	#region IGRDesignerEvents
	public class _IGRDesignerEvents_BeforeDoActionEvent
	{
		public grdes6Lib.GRDesignerAction action;

		public _IGRDesignerEvents_BeforeDoActionEvent(grdes6Lib.GRDesignerAction action)
		{
			this.action = action;
		}
	}


	public class _IGRDesignerEvents_RequestDataEvent
	{
		public object report;

		public _IGRDesignerEvents_RequestDataEvent(object report)
		{
			this.report = report;
		}
	}

	#endregion
	#region EventMulticaster
	/// <summary>
	/// With ClassInterfaceType.None, COM sees this object only through the interfaces it
	/// implements.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	public class AxGRDesignerEventMulticaster : grdes6Lib._IGRDesignerEvents
	{
		
		/// <summary>
		/// Every handler dereferences this, so a null parent throws on the first event.
		/// </summary>
		private AxGRDesigner parent;
		public AxGRDesignerEventMulticaster(AxGRDesigner parent)
		{
			this.parent = parent;
		}
		
		public virtual void LayoutPanelContextMenu()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnLayoutPanelContextMenu(parent, e);
		}

		public virtual void InspectorContextMenu()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnInspectorContextMenu(parent, e);
		}

		public virtual void ExplorerContextMenu()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnExplorerContextMenu(parent, e);
		}

		public virtual void InspectorChange()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnInspectorChange(parent, e);
		}

		public virtual void DataChange()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnDataChange(parent, e);
		}

		public virtual void OpenReport()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnOpenReport(parent, e);
		}

		public virtual void SaveReport()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnSaveReport(parent, e);
		}

		public virtual void BeforeDoAction(grdes6Lib.GRDesignerAction action)
		{
			_IGRDesignerEvents_BeforeDoActionEvent e = new _IGRDesignerEvents_BeforeDoActionEvent(action);
			parent.RaiseOnBeforeDoAction(parent, e);
		}

		public virtual void RequestData(object report)
		{
			// Because report is an object, any value, including null, is passed through unchanged.
			_IGRDesignerEvents_RequestDataEvent e = new _IGRDesignerEvents_RequestDataEvent(report);
			parent.RaiseOnRequestData(parent, e);
		}
	}
	#endregion
	#region Delegates
	public delegate void _IGRDesignerEvents_BeforeDoActionEventHandler(object sender, _IGRDesignerEvents_BeforeDoActionEvent e);

	public delegate void _IGRDesignerEvents_RequestDataEventHandler(object sender, _IGRDesignerEvents_RequestDataEvent e);

	#endregion
}
