/*
 * Forwards each errToss call received through the MetroX2.__MetroX interface to the parent
 * AxMetroX as an event.
 */
namespace AxMetroX2
{
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class AxMetroXEventMulticaster : MetroX2.__MetroX
    {
        private AxMetroX parent;

        public AxMetroXEventMulticaster(AxMetroX parent)
        {
            this.parent = parent;
        }

        public virtual void errToss(ref VBA.ErrObject errObj)
        {
            __MetroX_errTossEvent e = new __MetroX_errTossEvent(errObj);
            parent.RaiseOnerrToss(parent, e);
            // Writes the event's errObj back through the ref parameter, so any object a handler
            // swapped in reaches the caller.
            errObj = e.errObj;
        }
    }
}
