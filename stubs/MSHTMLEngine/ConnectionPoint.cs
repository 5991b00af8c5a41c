// Stand-in for the MSHTML engine: the connection point of one event interface on an event source.
namespace MSHTMLEngine
{
    using System;
    using System.Collections.Generic;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// Keeps the sinks connected for one event interface, each under the cookie Advise gave it,
    /// and calls them in the order they were connected.
    /// </summary>
    public sealed class ConnectionPoint : IConnectionPoint
    {
        internal const int CONNECT_E_NOCONNECTION = unchecked((int)0x80040200);

        private readonly SortedDictionary<int, object> m_sinks = new SortedDictionary<int, object>();

        private readonly Type m_eventInterface;

        private int m_lastCookie;

        internal ConnectionPoint(Type eventInterface)
        {
            m_eventInterface = eventInterface;
        }

        public void Advise(object pUnkSink, out int pdwCookie)
        {
            pdwCookie = ++m_lastCookie;
            m_sinks.Add(pdwCookie, pUnkSink);
        }

        public void Unadvise(int dwCookie)
        {
            if (!m_sinks.Remove(dwCookie))
            {
                throw new COMException("No sink is connected with this cookie.", CONNECT_E_NOCONNECTION);
            }
        }

        public void GetConnectionInterface(out Guid pIID)
        {
            throw new NotImplementedException();
        }

        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC)
        {
            throw new NotImplementedException();
        }

        public void EnumConnections(out IEnumConnections ppEnum)
        {
            throw new NotImplementedException();
        }

        /// <summary>
        /// Calls the event's method on each sink. Events of the *2 interfaces take an event object,
        /// one per firing, whose type is the event's name without "on".
        /// </summary>
        internal object Fire(string eventName)
        {
            MethodInfo method = m_eventInterface.GetMethod(eventName);
            object[] args = method.GetParameters().Length == 0
                ? new object[0]
                : new object[] { new EventObj(eventName.Substring(2)) };
            object answer = null;
            foreach (object sink in m_sinks.Values)
            {
                answer = method.Invoke(sink, args);
            }
            return answer;
        }
    }
}
