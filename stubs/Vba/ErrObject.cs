// Stands in for VBA's ErrObject (the error object of the VB runtime's type library, not to be had here):
// the type the scanner-programming control's errToss event passes; nothing reads its members.
namespace VBA
{
    public interface ErrObject
    {
    }
}
