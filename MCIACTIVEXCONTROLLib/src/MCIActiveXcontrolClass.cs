/*
 * Exposes the ActiveX control to .NET as a class that can be created. The runtime creates the COM
 * object from the class Guid. Each extern call goes to that object and is matched to the control's
 * member by its DispId. Events reach .NET through the source interface named in
 * ComSourceInterfaces.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
namespace MCIACTIVEXCONTROLLib
{
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
	[ComSourceInterfaces("MCIACTIVEXCONTROLLib._DMCIActiveXcontrolEvents\0\0")]
	[Guid("1A9139D0-5F94-11D3-ACB9-0040C7296C9E")]
	public class MCIActiveXcontrolClass : _DMCIActiveXcontrol, MCIActiveXcontrol, _DMCIActiveXcontrolEvents_Event
	{
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(3)]
		public virtual extern void Play();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(4)]
		public virtual extern void Stop();

		/// <summary>
		/// The count goes to the control unchanged; the .NET side does no range check.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(5)]
		public virtual extern void PlayTimes(int times);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(-552)]
		public virtual extern void AboutBox();
	}
}
