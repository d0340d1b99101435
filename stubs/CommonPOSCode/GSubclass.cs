// Stands in for SSubTimer6's GSubclass (the window subclassing helper, not to be had here): the program
// only creates one.
namespace SSubTimer6
{
    public class GSubclass
    {
    }
}
