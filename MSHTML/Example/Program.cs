namespace Example
{
    using System;
    using MSHTML;
    using MSHTMLEngine;

    /// <summary>
    /// Attaches an onclick handler to a stand-in document, fires a click at it and prints what the
    /// handler saw and what the document got back.
    /// </summary>
    internal static class Program
    {
        private static void Main()
        {
            EventSource document = new EventSource(typeof(HTMLDocumentEvents));
            using (EventProvider<HTMLDocumentEvents_SinkHelper> events = new EventProvider<HTMLDocumentEvents_SinkHelper>(document))
            {
                events.Add(new HTMLDocumentEvents_onclickEventHandler(() =>
                {
                    Console.WriteLine("handler: saw a click on the document, answering true");
                    return true;
                }));
                Console.WriteLine("document: the click was answered " + document.Fire<HTMLDocumentEvents>("onclick"));
            }
            Console.WriteLine("document: after Dispose the click is answered " + (document.Fire<HTMLDocumentEvents>("onclick") ?? "by no sink"));
        }
    }
}
