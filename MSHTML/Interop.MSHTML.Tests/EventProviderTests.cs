/*
 * Exercises EventProvider against EventSource objects from MSHTMLEngine. Each test connects
 * handlers through a provider, fires an event by name with Fire, and checks either the answer Fire
 * returns or what the handler recorded. xUnit builds a new class instance for each fact, so every
 * test starts from its own document source with no sinks connected.
 */
namespace MSHTML.Tests
{
    using System;
    using MSHTMLEngine;
    using Xunit;

    public class EventProviderTests
    {
        private readonly EventSource m_document = new EventSource(typeof(HTMLDocumentEvents));

        private EventProvider<HTMLDocumentEvents_SinkHelper> DocumentEvents()
        {
            return new EventProvider<HTMLDocumentEvents_SinkHelper>(m_document);
        }

        [Fact]
        public void FiredEventReturnsTheHandlersAnswer()
        {
            DocumentEvents().Add(new HTMLDocumentEvents_onclickEventHandler(() => true));

            Assert.Equal(true, m_document.Fire<HTMLDocumentEvents>("onclick"));
        }

        [Fact]
        public void EventWithNoHandlerAnswersFalse()
        {
            // Only a dblclick sink is connected, so the onclick call reaches a sink whose click
            // field is null, and the test expects false rather than null.
            DocumentEvents().Add(new HTMLDocumentEvents_ondblclickEventHandler(() => true));

            Assert.Equal(false, m_document.Fire<HTMLDocumentEvents>("onclick"));
        }

        [Fact]
        public void RemoveDisconnectsOnlyThatHandler()
        {
            EventProvider<HTMLDocumentEvents_SinkHelper> events = DocumentEvents();
            bool clicked = false;
            HTMLDocumentEvents_onclickEventHandler click = () => clicked = true;
            events.Add(click);
            events.Add(new HTMLDocumentEvents_ondblclickEventHandler(() => true));

            // Remove finds the sink by comparing this delegate with each sink's click field, so
            // only the click sink is unadvised and the dblclick sink stays connected.
            events.Remove(click);

            m_document.Fire<HTMLDocumentEvents>("onclick");
            Assert.False(clicked);
            Assert.Equal(true, m_document.Fire<HTMLDocumentEvents>("ondblclick"));
        }

        [Fact]
        public void DisposeDisconnectsEveryHandler()
        {
            EventProvider<HTMLDocumentEvents_SinkHelper> events = DocumentEvents();
            events.Add(new HTMLDocumentEvents_onclickEventHandler(() => true));
            events.Add(new HTMLDocumentEvents_ondblclickEventHandler(() => true));

            events.Dispose();

            // With every sink unadvised, Fire is expected to return null. A connected sink that
            // lacks the handler answers false instead.
            Assert.Null(m_document.Fire<HTMLDocumentEvents>("onclick"));
            Assert.Null(m_document.Fire<HTMLDocumentEvents>("ondblclick"));
        }

        [Fact]
        public void HandlerOfAnotherInterfaceIsRejected()
        {
            // The document sink has no field of the label's click delegate type, so HandlerField
            // throws before any sink is created or advised.
            Assert.Throws<ArgumentException>(() => DocumentEvents().Add(new HTMLLabelEvents2_onclickEventHandler(e => true)));
        }

        [Fact]
        public void EventOfA2InterfaceGetsTheEventObject()
        {
            EventSource label = new EventSource(typeof(HTMLLabelEvents2));
            IHTMLEventObj seen = null;
            new EventProvider<HTMLLabelEvents2_SinkHelper>(label).Add(new HTMLLabelEvents2_onmouseoverEventHandler(e => seen = e));

            label.Fire<HTMLLabelEvents2>("onmouseover");

            Assert.Equal("mouseover", Assert.IsType<EventObj>(seen).type);
        }
    }
}
