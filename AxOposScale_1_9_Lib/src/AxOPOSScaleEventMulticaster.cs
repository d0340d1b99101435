using System.Windows.Forms;
using System.Runtime.InteropServices;

using OposScale_1_9_Lib;
 
namespace AxOposScale_1_9_Lib
{
  /// <summary>
  /// Multicasts the default interface events for the ActiveX 'parent'
  /// to the managed event object using the specified mappings.
  ///
  /// Methods invoked by CC on this object are delegated to the parent ActiveX
  /// control, and results are returned.
  /// </summary>
  [ClassInterface(ClassInterfaceType.None)]
  public class AxOPOSScaleEventMulticaster : _IOPOSScaleEvents
  {
    private AxOPOSScale parent;
    
    /// <summary>
    /// Initializes a new instance of the AxOPOSScaleEventMulticaster
    /// class.
    /// </summary>
    /// <param name="parent">The ActiveX control that the object provides event 
    /// multicasting for.</param>
    public AxOPOSScaleEventMulticaster(AxOPOSScale parent)
    {
      this.parent = parent;
    }

    /// <summary>
    /// This implementation of 'IOPOSScaleEvents.DataEvent' invokes the strongly
    /// typed delegate for the managed 'AxOPOSScale.DataEvent' event.
    /// </summary>
    public virtual void DataEvent(int status)
    {
      _IOPOSScaleEvents_DataEventEvent e = new _IOPOSScaleEvents_DataEventEvent(status);
      // The parent control is the sender, so handlers see the control they subscribed to.
      parent.RaiseOnDataEvent(parent, e);
    }

    /// <summary>
    /// This implementation of 'IOPOSScaleEvents.DirectIOEvent' invokes the strongly
    /// typed delegate for the managed 'AxOPOSScale.DirectIOEvent' event.
    /// </summary>
    public virtual void DirectIOEvent(int eventNumber, ref int pData, ref string pString)
    {
      // The ref values are copied into the event object, so handlers change those copies rather
      // than the caller's variables.
      _IOPOSScaleEvents_DirectIOEventEvent e = new _IOPOSScaleEvents_DirectIOEventEvent(eventNumber, pData, pString);
      parent.RaiseOnDirectIOEvent(parent, e);
      // Copy back only after the handlers have run, so values a handler wrote into the event
      // object reach the device through the ref parameters. Without this, the device gets its own
      // inputs back unchanged.
      pData = e.pData;
      pString = e.pString;
    }
    
    /// <summary>
    /// This implementation of 'IOPOSScaleEvents.ErrorEvent' invokes the strongly
    /// typed delegate for the managed 'AxOPOSScale.ErrorEvent' event.
    /// </summary>
    public virtual void ErrorEvent(int resultCode, int resultCodeExtended, int errorLocus, ref int pErrorResponse)
    {
      _IOPOSScaleEvents_ErrorEventEvent e = new _IOPOSScaleEvents_ErrorEventEvent(resultCode, resultCodeExtended, errorLocus, pErrorResponse);
      parent.RaiseOnErrorEvent(parent, e);
      // The handler's chosen error response returns to the device only through this assignment,
      // made after the event is raised.
      pErrorResponse = e.pErrorResponse;
    }

    /// <summary>
    /// This implementation of 'IOPOSScaleEvents.StatusUpdateEvent' invokes the strongly
    /// typed delegate for the managed 'AxOPOSScale.StatusUpdateEvent' event.
    /// </summary>
    public virtual void StatusUpdateEvent(int data)
    {
      _IOPOSScaleEvents_StatusUpdateEventEvent e = new _IOPOSScaleEvents_StatusUpdateEventEvent(data);
      parent.RaiseOnStatusUpdateEvent(parent, e);
    }
  }
}
