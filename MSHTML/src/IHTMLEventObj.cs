namespace MSHTML
{
    /// <summary>
    /// The event object the engine hands to each event of the *2 interfaces. The sinks only pass
    /// it on to their handlers, so no member of it is declared here.
    /// </summary>
    public interface IHTMLEventObj
    {
    }
}
