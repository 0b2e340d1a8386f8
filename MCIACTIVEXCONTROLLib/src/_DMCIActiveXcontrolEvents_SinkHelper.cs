/*
 * Acts as a COM sink for the control's event interface. The public m_dwCookie holds its connection
 * cookie and starts at zero.
 */
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
namespace MCIACTIVEXCONTROLLib
{
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[ClassInterface(ClassInterfaceType.None)]
	public sealed class _DMCIActiveXcontrolEvents_SinkHelper : _DMCIActiveXcontrolEvents
	{
		public int m_dwCookie;

		internal _DMCIActiveXcontrolEvents_SinkHelper()
		{
			this.m_dwCookie = 0;
		}
	}
}
