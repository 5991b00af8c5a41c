/*
 * Declares the dispatch event interface a document source raises, one delegate type for each
 * event, and the fields of the sink class that hold those delegates. EventProvider takes the Guid
 * of the single interface HTMLDocumentEvents_SinkHelper implements and passes it to
 * FindConnectionPoint. It then matches each handler to a sink field by its exact delegate type and
 * writes the advise cookie into m_dwCookie by name. None of these events takes an argument; the
 * ones that return bool hand an answer back to the source, and the void ones only notify.
 */
using System.Runtime.InteropServices;

namespace MSHTML
{
    /// <summary>
    /// The events a document raises, in the order its sink declares them. Each sink of this
    /// interface is one connection to the event source; the engine calls these methods on it.
    /// </summary>
    [Guid("3050F260-98B5-11CF-BB82-00AA00BDCE0B"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface HTMLDocumentEvents
    {
        /// <summary>
        /// Events declared void give the source nothing back, so a handler attached to one of them
        /// cannot change what the source receives.
        /// </summary>
        void onfocusin();
        void onfocusout();
        void onactivate();
        void ondeactivate();
        /// <summary>
        /// Methods declared bool return the sink's answer to the source. The tests expect onclick
        /// to come back as the handler's answer, and as false from a sink with no click handler.
        /// </summary>
        bool onbeforeactivate();
        bool onbeforedeactivate();
        bool onhelp();
        bool onclick();
        bool ondblclick();
        void onkeydown();
        void onkeyup();
        bool onkeypress();
        void onmousedown();
        void onmousemove();
        void onmouseup();
        void onmouseout();
        void onmouseover();
        void onreadystatechange();
        bool onbeforeupdate();
        void onafterupdate();
        bool onrowexit();
        void onrowenter();
        bool ondragstart();
        bool onselectstart();
        bool onerrorupdate();
        bool oncontextmenu();
        bool onstop();
        void onrowsdelete();
        void onrowsinserted();
        void oncellchange();
        void onpropertychange();
        void ondatasetchanged();
        void ondataavailable();
        void ondatasetcomplete();
        void onbeforeeditfocus();
        void onselectionchange();
        bool oncontrolselect();
        /// <summary>
        /// The interface has 38 events. Each has a delegate type below with the same return type
        /// and no parameters, and a field of that type in the sink class.
        /// </summary>
        bool onmousewheel();
    }

    /// <summary>
    /// The delegate's type, not its target, selects the event: HandlerField looks for the sink
    /// field whose type equals handler.GetType(), so a lambda must be converted to this exact type
    /// before Add or Remove.
    /// </summary>
    public delegate void HTMLDocumentEvents_onfocusinEventHandler();
    public delegate void HTMLDocumentEvents_onfocusoutEventHandler();
    public delegate void HTMLDocumentEvents_onactivateEventHandler();
    public delegate void HTMLDocumentEvents_ondeactivateEventHandler();
    public delegate bool HTMLDocumentEvents_onbeforeactivateEventHandler();
    public delegate bool HTMLDocumentEvents_onbeforedeactivateEventHandler();
    public delegate bool HTMLDocumentEvents_onhelpEventHandler();
    /// <summary>
    /// This is the type the tests and the example pass to Add for clicks. A click handler of
    /// another interface's delegate type has no field in this sink, and Add throws
    /// ArgumentException.
    /// </summary>
    public delegate bool HTMLDocumentEvents_onclickEventHandler();
    public delegate bool HTMLDocumentEvents_ondblclickEventHandler();
    public delegate void HTMLDocumentEvents_onkeydownEventHandler();
    public delegate void HTMLDocumentEvents_onkeyupEventHandler();
    public delegate bool HTMLDocumentEvents_onkeypressEventHandler();
    public delegate void HTMLDocumentEvents_onmousedownEventHandler();
    public delegate void HTMLDocumentEvents_onmousemoveEventHandler();
    public delegate void HTMLDocumentEvents_onmouseupEventHandler();
    public delegate void HTMLDocumentEvents_onmouseoutEventHandler();
    public delegate void HTMLDocumentEvents_onmouseoverEventHandler();
    public delegate void HTMLDocumentEvents_onreadystatechangeEventHandler();
    public delegate bool HTMLDocumentEvents_onbeforeupdateEventHandler();
    public delegate void HTMLDocumentEvents_onafterupdateEventHandler();
    public delegate bool HTMLDocumentEvents_onrowexitEventHandler();
    public delegate void HTMLDocumentEvents_onrowenterEventHandler();
    public delegate bool HTMLDocumentEvents_ondragstartEventHandler();
    public delegate bool HTMLDocumentEvents_onselectstartEventHandler();
    public delegate bool HTMLDocumentEvents_onerrorupdateEventHandler();
    public delegate bool HTMLDocumentEvents_oncontextmenuEventHandler();
    public delegate bool HTMLDocumentEvents_onstopEventHandler();
    public delegate void HTMLDocumentEvents_onrowsdeleteEventHandler();
    public delegate void HTMLDocumentEvents_onrowsinsertedEventHandler();
    public delegate void HTMLDocumentEvents_oncellchangeEventHandler();
    public delegate void HTMLDocumentEvents_onpropertychangeEventHandler();
    public delegate void HTMLDocumentEvents_ondatasetchangedEventHandler();
    public delegate void HTMLDocumentEvents_ondataavailableEventHandler();
    public delegate void HTMLDocumentEvents_ondatasetcompleteEventHandler();
    public delegate void HTMLDocumentEvents_onbeforeeditfocusEventHandler();
    public delegate void HTMLDocumentEvents_onselectionchangeEventHandler();
    public delegate bool HTMLDocumentEvents_oncontrolselectEventHandler();
    /// <summary>
    /// Delegate types with identical signatures stay distinct types, so the sink needs one field
    /// per type. If two fields shared a type, SingleOrDefault in HandlerField would throw
    /// InvalidOperationException.
    /// </summary>
    public delegate bool HTMLDocumentEvents_onmousewheelEventHandler();

    public sealed partial class HTMLDocumentEvents_SinkHelper : HTMLDocumentEvents
    {
        /// <summary>
        /// EventProvider writes the cookie from Advise here through reflection, using the name
        /// m_dwCookie and non-public instance binding, and reads it back for Unadvise. Renaming the
        /// field or making it public would make that GetField lookup return null.
        /// </summary>
        internal int m_dwCookie;
        /// <summary>
        /// The handler fields are internal, which reflection counts as non-public, so
        /// HandlerField's binding flags find them. EventProvider sets one of them on each sink it
        /// creates.
        /// </summary>
        internal HTMLDocumentEvents_onfocusinEventHandler m_onfocusinDelegate;
        internal HTMLDocumentEvents_onfocusoutEventHandler m_onfocusoutDelegate;
        internal HTMLDocumentEvents_onactivateEventHandler m_onactivateDelegate;
        internal HTMLDocumentEvents_ondeactivateEventHandler m_ondeactivateDelegate;
        internal HTMLDocumentEvents_onbeforeactivateEventHandler m_onbeforeactivateDelegate;
        internal HTMLDocumentEvents_onbeforedeactivateEventHandler m_onbeforedeactivateDelegate;
        internal HTMLDocumentEvents_onhelpEventHandler m_onhelpDelegate;
        /// <summary>
        /// Remove compares a handler with this field's value on each sink, so removing a click
        /// handler disconnects only the sink that holds an equal delegate.
        /// </summary>
        internal HTMLDocumentEvents_onclickEventHandler m_onclickDelegate;
        internal HTMLDocumentEvents_ondblclickEventHandler m_ondblclickDelegate;
        internal HTMLDocumentEvents_onkeydownEventHandler m_onkeydownDelegate;
        internal HTMLDocumentEvents_onkeyupEventHandler m_onkeyupDelegate;
        internal HTMLDocumentEvents_onkeypressEventHandler m_onkeypressDelegate;
        internal HTMLDocumentEvents_onmousedownEventHandler m_onmousedownDelegate;
        internal HTMLDocumentEvents_onmousemoveEventHandler m_onmousemoveDelegate;
        internal HTMLDocumentEvents_onmouseupEventHandler m_onmouseupDelegate;
        internal HTMLDocumentEvents_onmouseoutEventHandler m_onmouseoutDelegate;
        internal HTMLDocumentEvents_onmouseoverEventHandler m_onmouseoverDelegate;
        internal HTMLDocumentEvents_onreadystatechangeEventHandler m_onreadystatechangeDelegate;
        internal HTMLDocumentEvents_onbeforeupdateEventHandler m_onbeforeupdateDelegate;
        internal HTMLDocumentEvents_onafterupdateEventHandler m_onafterupdateDelegate;
        internal HTMLDocumentEvents_onrowexitEventHandler m_onrowexitDelegate;
        internal HTMLDocumentEvents_onrowenterEventHandler m_onrowenterDelegate;
        internal HTMLDocumentEvents_ondragstartEventHandler m_ondragstartDelegate;
        internal HTMLDocumentEvents_onselectstartEventHandler m_onselectstartDelegate;
        internal HTMLDocumentEvents_onerrorupdateEventHandler m_onerrorupdateDelegate;
        internal HTMLDocumentEvents_oncontextmenuEventHandler m_oncontextmenuDelegate;
        internal HTMLDocumentEvents_onstopEventHandler m_onstopDelegate;
        internal HTMLDocumentEvents_onrowsdeleteEventHandler m_onrowsdeleteDelegate;
        internal HTMLDocumentEvents_onrowsinsertedEventHandler m_onrowsinsertedDelegate;
        internal HTMLDocumentEvents_oncellchangeEventHandler m_oncellchangeDelegate;
        internal HTMLDocumentEvents_onpropertychangeEventHandler m_onpropertychangeDelegate;
        internal HTMLDocumentEvents_ondatasetchangedEventHandler m_ondatasetchangedDelegate;
        internal HTMLDocumentEvents_ondataavailableEventHandler m_ondataavailableDelegate;
        internal HTMLDocumentEvents_ondatasetcompleteEventHandler m_ondatasetcompleteDelegate;
        internal HTMLDocumentEvents_onbeforeeditfocusEventHandler m_onbeforeeditfocusDelegate;
        internal HTMLDocumentEvents_onselectionchangeEventHandler m_onselectionchangeDelegate;
        internal HTMLDocumentEvents_oncontrolselectEventHandler m_oncontrolselectDelegate;
        /// <summary>
        /// The sink holds one delegate per event, not a list. Adding a second wheel handler through
        /// EventProvider creates and advises a second sink rather than filling this field again.
        /// </summary>
        internal HTMLDocumentEvents_onmousewheelEventHandler m_onmousewheelDelegate;
    }
}
