/*
 * Declares the managed side of a COM component whose GetDB40 and GetDB40Old calls take one BSTR
 * string and return an IDispatch object. It also declares an event provider that looks up the
 * component's connection point. Calls on Db4X3XClass have no managed body; the runtime routes them
 * to the COM object whose CLSID is the class's Guid attribute. The three interfaces that list
 * GetDB40 and GetDB40Old give them the same DispIds, so late-bound calls reach the same member
 * through any of them. The event provider must be built with its container before Init runs,
 * because Init reads that field.
 */
namespace Db4xTo3x {
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// ClassInterfaceType.None stops the runtime from making a class interface, so COM sees only
    /// __Db4X3X; the internal constructor keeps creation inside this assembly.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __Db4X3X_SinkHelper : __Db4X3X {
        /// <summary>
        /// Starts at 0 when the helper is constructed, and is public so code holding a helper can
        /// read or replace it.
        /// </summary>
        public int m_dwCookie;
        internal __Db4X3X_SinkHelper() {
            m_dwCookie = 0;
        }
    }

    internal sealed partial class __Db4X3X_EventProvider : __Db4X3X_Event, IDisposable {
        /// <summary>
        /// Set once by the constructor from the object passed in; Init calls through it, so it must
        /// already be set.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Stays null until Init creates it as an empty list.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        private IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Asks the container for the connection point that matches the GUID built from the 16
        /// bytes below, then stores it and starts an empty sink list. FindConnectionPoint returns
        /// no HRESULT here, so a failing lookup surfaces as an exception and the fields after it
        /// stay unset.
        /// </summary>
        private void Init() {
            IConnectionPoint tmp = null;
            Guid g = new Guid(new byte[] { 0x1d, 0x65, 0xdc, 0xd4, 0xa2, 0xf4, 0xd6, 0x11, 0xb8, 0xa8, 0x0, 0x80,
                                           0xad, 0x98, 0x86, 0x37 });
            // The GUID is passed by ref because the interface method takes it by reference.
            m_ConnectionPointContainer.FindConnectionPoint(ref g, out tmp);
            m_ConnectionPoint = tmp;
            m_aEventSinkHelpers = new ArrayList();
        }

        /// <summary>
        /// The cast throws InvalidCastException if the object does not implement
        /// IConnectionPointContainer, so a wrong container fails here rather than later in Init.
        /// </summary>
        public __Db4X3X_EventProvider(Object container) {
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        /// <summary>
        /// Only suppresses finalization of this object; the connection point and sink list are left
        /// as they are.
        /// </summary>
        public void Dispose() {
            GC.SuppressFinalize(this);
        }
    }

    /// <summary>
    /// ComSourceInterfaces names __Db4X3X as the interface the object's events are raised on.
    /// </summary>
    [ComImport]
    [GuidAttribute("FB0B93E7-F0F2-11D6-B8A7-0080AD988637")]
    [ComSourceInterfaces(typeof(__Db4X3X))]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FControl)]
    public class Db4X3XClass : _Db4X3X, Db4X3X, __Db4X3X_Event {
        /// <summary>
        /// An extern InternalCall member goes straight to the COM object; DispId 1610809345 matches
        /// the interfaces so late-bound calls resolve to this method.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(1610809345)]
        public virtual extern object GetDB40([In] [MarshalAs(UnmanagedType.BStr)] string D1);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(1610809347)]
        public virtual extern object GetDB40Old([In] [MarshalAs(UnmanagedType.BStr)] string D1);
    }

    /// <summary>
    /// For a COM import interface the member order fixes the vtable slots, so adding or moving a
    /// member shifts every call after it.
    /// </summary>
    [ComImport]
    [GuidAttribute("FB0B93E6-F0F2-11D6-B8A7-0080AD988637")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface Db4X3X___v0 {
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809345)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDB40([In] [MarshalAs(UnmanagedType.BStr)] string D1);

        /// <summary>
        /// Getter and setter share the property's DispId because IDispatch tells a get from a put
        /// by the invoke flags, not by the id.
        /// </summary>
        [DispId(1745027072)]
        MsAccessType MdbVersion {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [param: In]
            set;
        }

        [DispId(1073938437)]
        int M_error {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938437)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938437)]
            [param: In]
            set;
        }

        [DispId(1073938438)]
        string M_errorStr {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938438)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938438)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// DbCreate is a 16-bit short, so only values from -32768 to 32767 can be passed.
        /// </summary>
        [DispId(1745027074)]
        short DbCreate {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            [param: In]
            set;
        }

        [DispId(1073938442)]
        string M_Tablename {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938442)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938442)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDB40Old([In] [MarshalAs(UnmanagedType.BStr)] string D1);
    }

    /// <summary>
    /// Same members, order and DispIds as Db4X3X___v0 under a different interface GUID, so each id
    /// needs its own declaration for QueryInterface to find it.
    /// </summary>
    [ComImport]
    [GuidAttribute("FB0B9429-F0F2-11D6-B8A7-0080AD988637")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface Db4X3X___v1 {
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809345)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDB40([In] [MarshalAs(UnmanagedType.BStr)] string D1);

        [DispId(1745027072)]
        MsAccessType MdbVersion {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [param: In]
            set;
        }

        [DispId(1073938437)]
        int M_error {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938437)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938437)]
            [param: In]
            set;
        }

        [DispId(1073938438)]
        string M_errorStr {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938438)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938438)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1745027074)]
        short DbCreate {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            [param: In]
            set;
        }

        [DispId(1073938442)]
        string M_Tablename {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938442)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938442)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetDB40Old([In] [MarshalAs(UnmanagedType.BStr)] string D1);
    }

    /// <summary>
    /// These values cross the COM boundary as plain integers, so db2000 must stay 0 and db97 must
    /// stay 1 for MdbVersion to read and write the right value.
    /// </summary>
    [GuidAttribute("FB0B93E8-F0F2-11D6-B8A7-0080AD988637")]
    public enum MsAccessType {
        db2000 = 0,
        db97 = 1,
    }

    /// <summary>
    /// FDual and FDispatchable make the interface callable both through its vtable and through
    /// IDispatch; the two methods' declaration order is their vtable order.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [GuidAttribute("D4DC651C-F4A2-11D6-B8A8-0080AD988637")]
    public interface _Db4X3X {
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(1610809345)]
        object GetDB40([In] [MarshalAs(UnmanagedType.BStr)] string D1);

        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(1610809347)]
        object GetDB40Old([In] [MarshalAs(UnmanagedType.BStr)] string D1);
    }
}
