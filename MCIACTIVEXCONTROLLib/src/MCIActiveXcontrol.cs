using System.Runtime.InteropServices;
namespace MCIACTIVEXCONTROLLib
{
	/// <summary>
	/// Coclass interface: new on it creates MCIActiveXcontrolClass.
	/// </summary>
	[ComImport]
	[CoClass(typeof(MCIActiveXcontrolClass))]
	[Guid("1A9139CE-5F94-11D3-ACB9-0040C7296C9E")]
	public interface MCIActiveXcontrol : _DMCIActiveXcontrol, _DMCIActiveXcontrolEvents_Event
	{
	}
}
