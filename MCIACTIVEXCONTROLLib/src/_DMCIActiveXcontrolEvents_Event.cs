using System.Runtime.InteropServices;
namespace MCIACTIVEXCONTROLLib
{
	/// <summary>
	/// Event interface that ties the source interface to its event provider.
	/// </summary>
	[ComEventInterface(typeof(_DMCIActiveXcontrolEvents), typeof(_DMCIActiveXcontrolEvents_EventProvider))]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[ComVisible(false)]
	public interface _DMCIActiveXcontrolEvents_Event
	{
	}
}
