/*
 * Forwards events from an HTML text-input element to managed code: the event source calls the
 * interface methods on this object, and each method hands the event object to the delegate held in
 * its matching field. A method does nothing when its delegate field is null. The methods that
 * return bool report false in that case, and otherwise report what the delegate returned.
 * ClassInterface(None) means COM clients see only the implemented event interface and no generated
 * class interface, and FHidden marks the type as hidden in the type library.
 */
namespace MSHTML
{
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed partial class HTMLInputTextElementEvents2_SinkHelper : HTMLInputTextElementEvents2
    {
        /// <summary>
        /// The constructor is internal, so only code in this assembly can create the helper. Every
        /// handler slot starts empty, so each event method below is a no-op, or returns false,
        /// until a delegate is assigned to its field.
        /// </summary>
        internal HTMLInputTextElementEvents2_SinkHelper()
        {
            // The cookie starts at zero; none of the event methods here read or change it.
            m_dwCookie = 0;
            // From here on, each field is the target of exactly one event method below, and
            // leaving a field null makes that method skip the call entirely.
            m_onloadDelegate = null;
            m_onerrorDelegate = null;
            m_onabortDelegate = null;
            m_ondragleaveDelegate = null;
            m_ondropDelegate = null;
            m_onbeforecutDelegate = null;
            m_oncutDelegate = null;
            m_onbeforecopyDelegate = null;
            m_oncopyDelegate = null;
            m_onbeforepasteDelegate = null;
            m_onpasteDelegate = null;
            m_oncontextmenuDelegate = null;
            m_onrowsdeleteDelegate = null;
            m_onrowsinsertedDelegate = null;
            m_oncellchangeDelegate = null;
            m_onreadystatechangeDelegate = null;
            m_onlayoutcompleteDelegate = null;
            m_onpageDelegate = null;
            m_onmouseenterDelegate = null;
            m_onmouseleaveDelegate = null;
            m_onactivateDelegate = null;
            m_ondeactivateDelegate = null;
            m_onbeforedeactivateDelegate = null;
            m_onbeforeactivateDelegate = null;
            m_onfocusinDelegate = null;
            m_onfocusoutDelegate = null;
            m_onmoveDelegate = null;
            m_oncontrolselectDelegate = null;
            m_onmovestartDelegate = null;
            m_onmoveendDelegate = null;
            m_onresizestartDelegate = null;
            m_onresizeendDelegate = null;
            m_onmousewheelDelegate = null;
            // The onchange slot is cleared like the others, but its method returns bool, so an
            // empty slot makes onchange report false rather than simply doing nothing.
            m_onchangeDelegate = null;
            m_onselectDelegate = null;
            m_onhelpDelegate = null;
            m_onclickDelegate = null;
            m_ondblclickDelegate = null;
            m_onkeypressDelegate = null;
            m_onkeydownDelegate = null;
            m_onkeyupDelegate = null;
            m_onmouseoutDelegate = null;
            m_onmouseoverDelegate = null;
            m_onmousemoveDelegate = null;
            m_onmousedownDelegate = null;
            m_onmouseupDelegate = null;
            m_onselectstartDelegate = null;
            m_onfilterchangeDelegate = null;
            m_ondragstartDelegate = null;
            m_onbeforeupdateDelegate = null;
            m_onafterupdateDelegate = null;
            m_onerrorupdateDelegate = null;
            m_onrowexitDelegate = null;
            m_onrowenterDelegate = null;
            m_ondatasetchangedDelegate = null;
            m_ondataavailableDelegate = null;
            m_ondatasetcompleteDelegate = null;
            m_onlosecaptureDelegate = null;
            m_onpropertychangeDelegate = null;
            m_onscrollDelegate = null;
            m_onfocusDelegate = null;
            m_onblurDelegate = null;
            m_onresizeDelegate = null;
            m_ondragDelegate = null;
            m_ondragendDelegate = null;
            m_ondragenterDelegate = null;
            m_ondragoverDelegate = null;
        }

        /// <summary>
        /// Void events follow one pattern: test the field for null, then invoke it with the same
        /// event object. If the field holds a multicast delegate, every subscriber runs in
        /// subscription order. An exception thrown by a subscriber propagates out of this method to
        /// the caller.
        /// </summary>
        public void onload(IHTMLEventObj pEvtObj) { if (m_onloadDelegate != null) m_onloadDelegate(pEvtObj); }
        public void onerror(IHTMLEventObj pEvtObj) { if (m_onerrorDelegate != null) m_onerrorDelegate(pEvtObj); }
        public void onabort(IHTMLEventObj pEvtObj) { if (m_onabortDelegate != null) m_onabortDelegate(pEvtObj); }
        /// <summary>
        /// ondragleave is void while ondragenter and ondragover return bool, so the handler
        /// assigned here cannot pass a result back to the event source.
        /// </summary>
        public void ondragleave(IHTMLEventObj pEvtObj) { if (m_ondragleaveDelegate != null) m_ondragleaveDelegate(pEvtObj); }
        /// <summary>
        /// Bool events use short-circuit &amp;&amp;, so a null field is never invoked and the
        /// method yields false. For example, with no handler ondrop returns false; with a handler
        /// that returns true it returns true.
        /// </summary>
        public bool ondrop(IHTMLEventObj pEvtObj) { return m_ondropDelegate != null && m_ondropDelegate(pEvtObj); }
        public bool onbeforecut(IHTMLEventObj pEvtObj) { return m_onbeforecutDelegate != null && m_onbeforecutDelegate(pEvtObj); }
        public bool oncut(IHTMLEventObj pEvtObj) { return m_oncutDelegate != null && m_oncutDelegate(pEvtObj); }
        public bool onbeforecopy(IHTMLEventObj pEvtObj) { return m_onbeforecopyDelegate != null && m_onbeforecopyDelegate(pEvtObj); }
        public bool oncopy(IHTMLEventObj pEvtObj) { return m_oncopyDelegate != null && m_oncopyDelegate(pEvtObj); }
        public bool onbeforepaste(IHTMLEventObj pEvtObj) { return m_onbeforepasteDelegate != null && m_onbeforepasteDelegate(pEvtObj); }
        public bool onpaste(IHTMLEventObj pEvtObj) { return m_onpasteDelegate != null && m_onpasteDelegate(pEvtObj); }
        /// <summary>
        /// oncontextmenu returns the handler's answer directly. With no handler attached, the event
        /// source receives false.
        /// </summary>
        public bool oncontextmenu(IHTMLEventObj pEvtObj) { return m_oncontextmenuDelegate != null && m_oncontextmenuDelegate(pEvtObj); }
        public void onrowsdelete(IHTMLEventObj pEvtObj) { if (m_onrowsdeleteDelegate != null) m_onrowsdeleteDelegate(pEvtObj); }
        public void onrowsinserted(IHTMLEventObj pEvtObj) { if (m_onrowsinsertedDelegate != null) m_onrowsinsertedDelegate(pEvtObj); }
        public void oncellchange(IHTMLEventObj pEvtObj) { if (m_oncellchangeDelegate != null) m_oncellchangeDelegate(pEvtObj); }
        public void onreadystatechange(IHTMLEventObj pEvtObj) { if (m_onreadystatechangeDelegate != null) m_onreadystatechangeDelegate(pEvtObj); }
        public void onlayoutcomplete(IHTMLEventObj pEvtObj) { if (m_onlayoutcompleteDelegate != null) m_onlayoutcompleteDelegate(pEvtObj); }
        public void onpage(IHTMLEventObj pEvtObj) { if (m_onpageDelegate != null) m_onpageDelegate(pEvtObj); }
        public void onmouseenter(IHTMLEventObj pEvtObj) { if (m_onmouseenterDelegate != null) m_onmouseenterDelegate(pEvtObj); }
        public void onmouseleave(IHTMLEventObj pEvtObj) { if (m_onmouseleaveDelegate != null) m_onmouseleaveDelegate(pEvtObj); }
        /// <summary>
        /// onactivate and ondeactivate are void, while their onbefore counterparts below return
        /// bool, so only the onbefore handlers can give an answer back to the event source.
        /// </summary>
        public void onactivate(IHTMLEventObj pEvtObj) { if (m_onactivateDelegate != null) m_onactivateDelegate(pEvtObj); }
        public void ondeactivate(IHTMLEventObj pEvtObj) { if (m_ondeactivateDelegate != null) m_ondeactivateDelegate(pEvtObj); }
        /// <summary>
        /// onbeforedeactivate passes the handler's bool straight through; there is no default of
        /// true when a handler exists but the event is unhandled inside it.
        /// </summary>
        public bool onbeforedeactivate(IHTMLEventObj pEvtObj) { return m_onbeforedeactivateDelegate != null && m_onbeforedeactivateDelegate(pEvtObj); }
        public bool onbeforeactivate(IHTMLEventObj pEvtObj) { return m_onbeforeactivateDelegate != null && m_onbeforeactivateDelegate(pEvtObj); }
        public void onfocusin(IHTMLEventObj pEvtObj) { if (m_onfocusinDelegate != null) m_onfocusinDelegate(pEvtObj); }
        public void onfocusout(IHTMLEventObj pEvtObj) { if (m_onfocusoutDelegate != null) m_onfocusoutDelegate(pEvtObj); }
        public void onmove(IHTMLEventObj pEvtObj) { if (m_onmoveDelegate != null) m_onmoveDelegate(pEvtObj); }
        /// <summary>
        /// oncontrolselect, onmovestart and onresizestart return bool, while onmove, onmoveend and
        /// onresizeend are void. The start events can report a result, and the following events
        /// cannot.
        /// </summary>
        public bool oncontrolselect(IHTMLEventObj pEvtObj) { return m_oncontrolselectDelegate != null && m_oncontrolselectDelegate(pEvtObj); }
        public bool onmovestart(IHTMLEventObj pEvtObj) { return m_onmovestartDelegate != null && m_onmovestartDelegate(pEvtObj); }
        public void onmoveend(IHTMLEventObj pEvtObj) { if (m_onmoveendDelegate != null) m_onmoveendDelegate(pEvtObj); }
        public bool onresizestart(IHTMLEventObj pEvtObj) { return m_onresizestartDelegate != null && m_onresizestartDelegate(pEvtObj); }
        public void onresizeend(IHTMLEventObj pEvtObj) { if (m_onresizeendDelegate != null) m_onresizeendDelegate(pEvtObj); }
        /// <summary>
        /// onmousewheel returns bool; an absent handler yields false.
        /// </summary>
        public bool onmousewheel(IHTMLEventObj pEvtObj) { return m_onmousewheelDelegate != null && m_onmousewheelDelegate(pEvtObj); }
        /// <summary>
        /// onchange returns bool while onselect just below is void; the shape of each method must
        /// match its declared return type on the interface.
        /// </summary>
        public bool onchange(IHTMLEventObj pEvtObj) { return m_onchangeDelegate != null && m_onchangeDelegate(pEvtObj); }
        public void onselect(IHTMLEventObj pEvtObj) { if (m_onselectDelegate != null) m_onselectDelegate(pEvtObj); }
        public bool onhelp(IHTMLEventObj pEvtObj) { return m_onhelpDelegate != null && m_onhelpDelegate(pEvtObj); }
        /// <summary>
        /// With a multicast bool delegate, C# returns only the last subscriber's result. For
        /// example, two handlers returning true then false make onclick return false, even though
        /// the first handler returned true.
        /// </summary>
        public bool onclick(IHTMLEventObj pEvtObj) { return m_onclickDelegate != null && m_onclickDelegate(pEvtObj); }
        public bool ondblclick(IHTMLEventObj pEvtObj) { return m_ondblclickDelegate != null && m_ondblclickDelegate(pEvtObj); }
        /// <summary>
        /// onkeypress returns bool, whereas onkeydown and onkeyup below are void, so only keypress
        /// handlers can give an answer back.
        /// </summary>
        public bool onkeypress(IHTMLEventObj pEvtObj) { return m_onkeypressDelegate != null && m_onkeypressDelegate(pEvtObj); }
        public void onkeydown(IHTMLEventObj pEvtObj) { if (m_onkeydownDelegate != null) m_onkeydownDelegate(pEvtObj); }
        public void onkeyup(IHTMLEventObj pEvtObj) { if (m_onkeyupDelegate != null) m_onkeyupDelegate(pEvtObj); }
        /// <summary>
        /// The mouse movement and button events in this run are all void and ignore any result a
        /// handler could compute.
        /// </summary>
        public void onmouseout(IHTMLEventObj pEvtObj) { if (m_onmouseoutDelegate != null) m_onmouseoutDelegate(pEvtObj); }
        public void onmouseover(IHTMLEventObj pEvtObj) { if (m_onmouseoverDelegate != null) m_onmouseoverDelegate(pEvtObj); }
        public void onmousemove(IHTMLEventObj pEvtObj) { if (m_onmousemoveDelegate != null) m_onmousemoveDelegate(pEvtObj); }
        public void onmousedown(IHTMLEventObj pEvtObj) { if (m_onmousedownDelegate != null) m_onmousedownDelegate(pEvtObj); }
        public void onmouseup(IHTMLEventObj pEvtObj) { if (m_onmouseupDelegate != null) m_onmouseupDelegate(pEvtObj); }
        /// <summary>
        /// onselectstart follows the bool pattern; it yields false when no delegate is assigned.
        /// </summary>
        public bool onselectstart(IHTMLEventObj pEvtObj) { return m_onselectstartDelegate != null && m_onselectstartDelegate(pEvtObj); }
        public void onfilterchange(IHTMLEventObj pEvtObj) { if (m_onfilterchangeDelegate != null) m_onfilterchangeDelegate(pEvtObj); }
        public bool ondragstart(IHTMLEventObj pEvtObj) { return m_ondragstartDelegate != null && m_ondragstartDelegate(pEvtObj); }
        /// <summary>
        /// onbeforeupdate and onerrorupdate return bool while onafterupdate between them is void.
        /// Handlers for the two bool events must produce a value, and the after event only
        /// notifies.
        /// </summary>
        public bool onbeforeupdate(IHTMLEventObj pEvtObj) { return m_onbeforeupdateDelegate != null && m_onbeforeupdateDelegate(pEvtObj); }
        public void onafterupdate(IHTMLEventObj pEvtObj) { if (m_onafterupdateDelegate != null) m_onafterupdateDelegate(pEvtObj); }
        public bool onerrorupdate(IHTMLEventObj pEvtObj) { return m_onerrorupdateDelegate != null && m_onerrorupdateDelegate(pEvtObj); }
        /// <summary>
        /// onrowexit returns bool while onrowenter is void, so only the exit handler's result
        /// reaches the event source.
        /// </summary>
        public bool onrowexit(IHTMLEventObj pEvtObj) { return m_onrowexitDelegate != null && m_onrowexitDelegate(pEvtObj); }
        public void onrowenter(IHTMLEventObj pEvtObj) { if (m_onrowenterDelegate != null) m_onrowenterDelegate(pEvtObj); }
        /// <summary>
        /// The three data set events are plain notifications and return nothing to the caller.
        /// </summary>
        public void ondatasetchanged(IHTMLEventObj pEvtObj) { if (m_ondatasetchangedDelegate != null) m_ondatasetchangedDelegate(pEvtObj); }
        public void ondataavailable(IHTMLEventObj pEvtObj) { if (m_ondataavailableDelegate != null) m_ondataavailableDelegate(pEvtObj); }
        public void ondatasetcomplete(IHTMLEventObj pEvtObj) { if (m_ondatasetcompleteDelegate != null) m_ondatasetcompleteDelegate(pEvtObj); }
        public void onlosecapture(IHTMLEventObj pEvtObj) { if (m_onlosecaptureDelegate != null) m_onlosecaptureDelegate(pEvtObj); }
        /// <summary>
        /// onpropertychange receives the same event object as every other method; any detail about
        /// which property changed has to be read from that object inside the handler.
        /// </summary>
        public void onpropertychange(IHTMLEventObj pEvtObj) { if (m_onpropertychangeDelegate != null) m_onpropertychangeDelegate(pEvtObj); }
        public void onscroll(IHTMLEventObj pEvtObj) { if (m_onscrollDelegate != null) m_onscrollDelegate(pEvtObj); }
        public void onfocus(IHTMLEventObj pEvtObj) { if (m_onfocusDelegate != null) m_onfocusDelegate(pEvtObj); }
        public void onblur(IHTMLEventObj pEvtObj) { if (m_onblurDelegate != null) m_onblurDelegate(pEvtObj); }
        public void onresize(IHTMLEventObj pEvtObj) { if (m_onresizeDelegate != null) m_onresizeDelegate(pEvtObj); }
        /// <summary>
        /// ondrag, ondragenter and ondragover all use the bool pattern, so each reports false
        /// whenever its field is null.
        /// </summary>
        public bool ondrag(IHTMLEventObj pEvtObj) { return m_ondragDelegate != null && m_ondragDelegate(pEvtObj); }
        /// <summary>
        /// ondragend is void, like ondragleave earlier, and ends the run of drag methods without
        /// returning a value.
        /// </summary>
        public void ondragend(IHTMLEventObj pEvtObj) { if (m_ondragendDelegate != null) m_ondragendDelegate(pEvtObj); }
        public bool ondragenter(IHTMLEventObj pEvtObj) { return m_ondragenterDelegate != null && m_ondragenterDelegate(pEvtObj); }
        /// <summary>
        /// ondragover is the last method and follows the same short-circuit rule: the delegate is
        /// called only when the field is non-null, and its return value becomes the method's
        /// result.
        /// </summary>
        public bool ondragover(IHTMLEventObj pEvtObj) { return m_ondragoverDelegate != null && m_ondragoverDelegate(pEvtObj); }
    }
}
