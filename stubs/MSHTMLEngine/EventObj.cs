// Stand-in for the MSHTML engine: the event object it hands to events of the *2 interfaces.
namespace MSHTMLEngine
{
    using MSHTML;

    public sealed class EventObj : IHTMLEventObj
    {
        public EventObj(string type)
        {
            this.type = type;
        }

        /// <summary>
        /// The event's name without "on", such as "click".
        /// </summary>
        public string type { get; }
    }
}
