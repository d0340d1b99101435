using System.Runtime.InteropServices;
namespace MetroX2
{
	/// <summary>
	/// The coclass interface: it carries the IID of the default interface _MetroX, so a cast to it
	/// is a cast to _MetroX, and CoClass lets "new MetroX()" create MetroXClass. It declares no
	/// members of its own, because MetroXClass implements only those of _MetroX.
	/// </summary>
	[ComImport,Guid("9E7FBBAA-CDC5-4B7D-A8FA-840421DB4574"),CoClass(typeof(MetroXClass))]
	public interface MetroX : _MetroX, __MetroX_Event
	{
	}
	/// <summary>
	/// The event interface of the source interface __MetroX, served by __MetroX_EventProvider. It
	/// declares no event, as MetroXClass declares none; hosts receive errToss by advising a sink on
	/// the __MetroX connection point, as AxMetroX does.
	/// </summary>
	[ComVisible(false),ComEventInterface(typeof(__MetroX),typeof(__MetroX_EventProvider)),TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface __MetroX_Event
	{
	}
}
