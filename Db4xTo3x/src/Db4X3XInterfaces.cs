// The interfaces of the Db4X3X type library that Interop.Db4xTo3x.cs names but lacks: the source
// (event) interface __Db4X3X, its managed event interface __Db4X3X_Event and the coclass interface Db4X3X.
namespace Db4xTo3x {
    using System.Runtime.InteropServices;

    /// <summary>
    /// The component's event dispinterface; its GUID is the one __Db4X3X_EventProvider.Init asks the
    /// connection point container for.
    /// </summary>
    [ComImport]
    [GuidAttribute("D4DC651D-F4A2-11D6-B8A8-0080AD988637")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface __Db4X3X {
    }

    [ComEventInterface(typeof(__Db4X3X), typeof(__Db4X3X_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface __Db4X3X_Event {
    }

    /// <summary>
    /// The coclass interface: it shares _Db4X3X's GUID, and new Db4X3X() creates a Db4X3XClass.
    /// </summary>
    [ComImport]
    [GuidAttribute("D4DC651C-F4A2-11D6-B8A8-0080AD988637")]
    [CoClass(typeof(Db4X3XClass))]
    public interface Db4X3X : _Db4X3X, __Db4X3X_Event {
    }
}
