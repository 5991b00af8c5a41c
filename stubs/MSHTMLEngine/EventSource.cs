// Stand-in for the MSHTML engine: an element or document that raises events to connected sinks.
namespace MSHTMLEngine
{
    using System;
    using System.Collections.Generic;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// An element or document with one connection point for each event interface it raises.
    /// </summary>
    public sealed class EventSource : IConnectionPointContainer
    {
        private readonly Dictionary<Guid, ConnectionPoint> m_points = new Dictionary<Guid, ConnectionPoint>();

        public EventSource(params Type[] eventInterfaces)
        {
            foreach (Type eventInterface in eventInterfaces)
            {
                m_points.Add(eventInterface.GUID, new ConnectionPoint(eventInterface));
            }
        }

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            ConnectionPoint point;
            if (!m_points.TryGetValue(riid, out point))
            {
                throw new COMException("The source raises no events of this interface.", ConnectionPoint.CONNECT_E_NOCONNECTION);
            }
            ppCP = point;
        }

        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum)
        {
            throw new NotImplementedException();
        }

        /// <summary>
        /// Raises the named event of TEvents on every connected sink and returns the answer of the
        /// last one, or null for a void event or when no sink is connected.
        /// </summary>
        public object Fire<TEvents>(string eventName)
        {
            return m_points[typeof(TEvents).GUID].Fire(eventName);
        }
    }
}
