// Stand-in for an Office application (Word, Excel, PowerPoint), which can't run here: the connection
// point container the event providers attach to. It hands out one connection point per event interface
// it is made with (found by the interface's IID), as a COM object the way Office does (under Mono, a
// runtime callable wrapper over the point's own COM view); each keeps the sinks advised on it under
// their cookies, and Raise calls an event's method through its interface on every sink advised for it.
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;

#pragma warning disable 618 // The providers use the UCOMI* connection point interfaces.
public class OfficeHost : UCOMIConnectionPointContainer
{
    private const int CONNECT_E_NOCONNECTION = unchecked((int)0x80040200);
    private const int CONNECT_E_CANNOTCONNECT = unchecked((int)0x80040202);
    private readonly Dictionary<Guid, ConnectionPoint> points = new Dictionary<Guid, ConnectionPoint>();

    public OfficeHost(params Type[] eventInterfaces)
    {
        foreach (Type eventInterface in eventInterfaces)
            points.Add(eventInterface.GUID, new ConnectionPoint(this, eventInterface));
    }

    public void FindConnectionPoint(ref Guid riid, out UCOMIConnectionPoint ppCP)
    {
        ConnectionPoint point;
        if (!points.TryGetValue(riid, out point))
            throw new COMException("No connection point for " + riid, CONNECT_E_NOCONNECTION);
        // Office's connection points are COM objects, which the providers release with
        // Marshal.ReleaseComObject after their last Unadvise: each goes out wrapped as one.
        IntPtr unknown = Marshal.GetIUnknownForObject(point);
        try
        {
            ppCP = (UCOMIConnectionPoint)Marshal.GetTypedObjectForIUnknown(unknown, typeof(ComConnectionPoint));
        }
        finally
        {
            Marshal.Release(unknown);
        }
    }

    public void EnumConnectionPoints(out UCOMIEnumConnectionPoints ppEnum) { throw new NotImplementedException(); }

    /// <summary>How many sinks are advised on the event interface's connection point.</summary>
    public int SinkCount(Type eventInterface) { return points[eventInterface.GUID].Sinks.Count; }

    /// <summary>
    /// Raises an event: calls the event interface's method with args on each sink advised for it, in
    /// the order they were advised. A ref argument comes back in args as the last sink left it.
    /// </summary>
    public void Raise(Type eventInterface, string name, params object[] args)
    {
        var method = eventInterface.GetMethod(name);
        foreach (object sink in new List<object>(points[eventInterface.GUID].Sinks.Values))
            method.Invoke(sink, args);
    }

    [ComImport, Guid("B196B286-BAB4-101A-B69C-00AA00341D07")]
    private class ComConnectionPoint { }

    private sealed class ConnectionPoint : UCOMIConnectionPoint
    {
        private readonly OfficeHost host;
        private readonly Type eventInterface;
        private int lastCookie;
        internal readonly SortedDictionary<int, object> Sinks = new SortedDictionary<int, object>();

        internal ConnectionPoint(OfficeHost host, Type eventInterface)
        {
            this.host = host;
            this.eventInterface = eventInterface;
        }

        public void GetConnectionInterface(out Guid pIID) { pIID = eventInterface.GUID; }

        public void GetConnectionPointContainer(out UCOMIConnectionPointContainer ppCPC) { ppCPC = host; }

        public void Advise(object pUnkSink, out int pdwCookie)
        {
            if (!eventInterface.IsInstanceOfType(pUnkSink))
                throw new COMException("The sink does not implement " + eventInterface, CONNECT_E_CANNOTCONNECT);
            pdwCookie = ++lastCookie;
            Sinks.Add(pdwCookie, pUnkSink);
        }

        public void Unadvise(int dwCookie)
        {
            if (!Sinks.Remove(dwCookie))
                throw new COMException("No sink advised under cookie " + dwCookie, CONNECT_E_NOCONNECTION);
        }

        public void EnumConnections(out UCOMIEnumConnections ppEnum) { throw new NotImplementedException(); }
    }
}
