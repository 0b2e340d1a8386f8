/*
 * Links .NET event subscribers to the control's outgoing event interface through COM connection
 * points. The constructor keeps the host as a connection point container. Init then finds the
 * matching connection point and creates the list for sink helpers.
 */
using System;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Collections;
using System.Runtime.InteropServices.ComTypes;
namespace MCIACTIVEXCONTROLLib
{
	internal sealed class _DMCIActiveXcontrolEvents_EventProvider : _DMCIActiveXcontrolEvents_Event, IDisposable
	{
		private IConnectionPointContainer m_ConnectionPointContainer;

		private ArrayList m_aEventSinkHelpers;

		private IConnectionPoint m_ConnectionPoint;

		private void Init()
		{
			// Interface id of the outgoing event interface; it must match the one the control exposes.
			Guid iid = typeof(_DMCIActiveXcontrolEvents).GUID;
			this.m_ConnectionPointContainer.FindConnectionPoint(ref iid, out this.m_ConnectionPoint);
			this.m_aEventSinkHelpers = new ArrayList();
		}

		public _DMCIActiveXcontrolEvents_EventProvider(object host)
		{
			// The cast throws InvalidCastException when host does not implement
			// IConnectionPointContainer.
			this.m_ConnectionPointContainer = (IConnectionPointContainer)host;
		}

		public void Dispose()
		{
			typeof(object).GetMethod("Finalize", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(this, null);
			GC.SuppressFinalize(this);
		}
	}
}
