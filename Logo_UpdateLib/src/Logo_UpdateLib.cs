/*
 * Declares managed COM interop types for an ActiveX control: a creatable class and its IDispatch
 * interface exposing one AboutBox method, plus an event interface with no members. The event
 * provider wraps the control object as a connection point container. Its Init looks up the
 * connection point for the event interface by GUID and prepares a list for sink helpers. Calls
 * reach the control through COM dispatch, using the DispId on each method.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace Logo_UpdateLib
{
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class _DLogo_UpdateEvents_SinkHelper : _DLogo_UpdateEvents
    {
        /// <summary>
        /// Starts at zero; in COM connection points a nonzero cookie identifies an advised sink.
        /// </summary>
        public int m_dwCookie;
        
        internal _DLogo_UpdateEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
        }
    }
    
    internal sealed class _DLogo_UpdateEvents_EventProvider : _DLogo_UpdateEvents_Event, IDisposable
    {
        
        private UCOMIConnectionPointContainer m_ConnectionPointContainer;
        
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        private UCOMIConnectionPoint m_ConnectionPoint;
        
        private void Init()
        {
            UCOMIConnectionPoint pCP = null;
            System.Guid iid = typeof(_DLogo_UpdateEvents).GUID;
            // The IID passed is the GUID from the Guid attribute on _DLogo_UpdateEvents, so the
            // container returns the connection point for that event interface.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref iid, out pCP);
            this.m_ConnectionPoint = pCP;
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        public _DLogo_UpdateEvents_EventProvider(object objSource)
        {
            // The cast throws InvalidCastException if the source object does not implement the
            // connection point container interface; no lookup happens here.
            this.m_ConnectionPointContainer = ((UCOMIConnectionPointContainer)(objSource));
        }
        
        public void Dispose()
        {
            // Only suppresses finalization; neither the connection point nor the sink list is
            // touched.
            System.GC.SuppressFinalize(this);
        }
    }
    
    [ComImport]
    [Guid("C7C5271A-6BF8-48B6-827D-E77C502A9281")]
    [ComSourceInterfaces("Logo_UpdateLib._DLogo_UpdateEvents\0\0")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    [ClassInterface(ClassInterfaceType.None)]
    public class Logo_UpdateClass : _DLogo_Update, Logo_Update, _DLogo_UpdateEvents_Event
    {
        /// <summary>
        /// InternalCall with PreserveSig leaves the body to the runtime's COM layer; DispId -552 is
        /// the standard dispatch ID for an About box.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(-552)]
        public virtual extern void AboutBox();
    }
    
    /// <summary>
    /// Shares its GUID with Logo_Update, which adds the CoClass link so that creating that
    /// interface yields a Logo_UpdateClass.
    /// </summary>
    [ComImport]
    [Guid("83283A55-F527-4D79-A537-FFB6FCEE4162")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DLogo_Update
    {
        
        [DispId(-552)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AboutBox();
    }

    /// <summary>
    /// The control's event interface, whose connection point the event provider asks for; no
    /// event of the control is used.
    /// </summary>
    [ComImport]
    [Guid("B7D8DBEA-D0A3-4E3A-AD05-E22CCDF46E9D")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DLogo_UpdateEvents
    {
    }

    /// <summary>
    /// The managed side of the control's events, provided by _DLogo_UpdateEvents_EventProvider.
    /// </summary>
    [ComEventInterface(typeof(_DLogo_UpdateEvents), typeof(_DLogo_UpdateEvents_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface _DLogo_UpdateEvents_Event
    {
    }

    /// <summary>
    /// The coclass interface through which the control is created as Logo_UpdateClass.
    /// </summary>
    [ComImport]
    [Guid("83283A55-F527-4D79-A537-FFB6FCEE4162")]
    [CoClass(typeof(Logo_UpdateClass))]
    public interface Logo_Update : _DLogo_Update, _DLogo_UpdateEvents_Event
    {
    }
}
