namespace MSHTML
{
    using System;
    using System.Collections.Generic;
    using System.Linq;
    using System.Reflection;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// Connects handlers to the events of one element or document. Each handler gets a sink of
    /// its own, advised on the source's connection point for the event interface TSink implements;
    /// the sink keeps the cookie that later disconnects it.
    /// </summary>
    public sealed class EventProvider<TSink> : IDisposable where TSink : class
    {
        private const BindingFlags SinkFields = BindingFlags.Instance | BindingFlags.NonPublic;

        private static readonly FieldInfo m_cookieField = typeof(TSink).GetField("m_dwCookie", SinkFields);

        private readonly IConnectionPoint m_connectionPoint;

        private readonly List<TSink> m_sinks = new List<TSink>();

        /// <summary>
        /// Finds the source's connection point for the sink's event interface. A source that
        /// raises no such events fails here with the COMException FindConnectionPoint throws.
        /// </summary>
        public EventProvider(IConnectionPointContainer source)
        {
            Guid iid = typeof(TSink).GetInterfaces().Single().GUID;
            source.FindConnectionPoint(ref iid, out m_connectionPoint);
        }

        /// <summary>
        /// Connects a new sink that forwards the handler's event. The handler's type picks the
        /// event, so it must be one of the delegate types TSink has a field for.
        /// </summary>
        public void Add(Delegate handler)
        {
            FieldInfo field = HandlerField(handler);
            TSink sink = (TSink)Activator.CreateInstance(typeof(TSink), true);
            field.SetValue(sink, handler);
            int cookie;
            m_connectionPoint.Advise(sink, out cookie);
            m_cookieField.SetValue(sink, cookie);
            m_sinks.Add(sink);
        }

        /// <summary>
        /// Disconnects the sink that holds this handler. A handler that is not connected is
        /// ignored, as removing an unknown handler from an event is.
        /// </summary>
        public void Remove(Delegate handler)
        {
            FieldInfo field = HandlerField(handler);
            TSink sink = m_sinks.Find(s => handler.Equals(field.GetValue(s)));
            if (sink != null)
            {
                Disconnect(sink);
                m_sinks.Remove(sink);
            }
        }

        /// <summary>
        /// Disconnects every sink still connected.
        /// </summary>
        public void Dispose()
        {
            foreach (TSink sink in m_sinks)
            {
                Disconnect(sink);
            }
            m_sinks.Clear();
        }

        private static FieldInfo HandlerField(Delegate handler)
        {
            FieldInfo field = typeof(TSink).GetFields(SinkFields).SingleOrDefault(f => f.FieldType == handler.GetType());
            if (field == null)
            {
                throw new ArgumentException(typeof(TSink).Name + " has no event for " + handler.GetType().Name + ".", "handler");
            }
            return field;
        }

        private void Disconnect(TSink sink)
        {
            m_connectionPoint.Unadvise((int)m_cookieField.GetValue(sink));
        }
    }
}
