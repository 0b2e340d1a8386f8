using System.Runtime.InteropServices;
namespace MCIACTIVEXCONTROLLib
{
	/// <summary>
	/// The control's outgoing dispatch interface; the event provider finds its connection point
	/// by this IID.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	[Guid("1A9139CF-5F94-11D3-ACB9-0040C7296C9E")]
	public interface _DMCIActiveXcontrolEvents
	{
	}
}
