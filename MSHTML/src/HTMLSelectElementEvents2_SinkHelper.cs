/*
 * Routes events arriving through the HTMLSelectElementEvents2 interface to per-event delegate
 * fields, with one handler method per event. Each handler tests only its own delegate field and,
 * when one is set, calls it with the received IHTMLEventObj. Handlers declared to return bool pass
 * the delegate's answer back to their caller and yield false when no delegate is attached, while
 * void handlers do nothing in that case. The internal constructor sets every delegate field to
 * null and m_dwCookie to zero, so a new instance forwards nothing until delegate fields are
 * assigned. The class attributes turn off the automatically generated class interface and mark the
 * type hidden in type library terms.
 */
namespace MSHTML
{
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibType(
        System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed partial class HTMLSelectElementEvents2_SinkHelper : HTMLSelectElementEvents2
    {
        /// <summary>
        /// Void pattern: the null test keeps an unassigned event from throwing a
        /// NullReferenceException, so an event with no delegate is silently ignored and nothing is
        /// reported back.
        /// </summary>
        public void ondragleave(IHTMLEventObj pEvtObj) { if (m_ondragleaveDelegate != null) m_ondragleaveDelegate(pEvtObj); }
        /// <summary>
        /// Bool pattern: the &amp;&amp; short-circuits, so with no delegate the call returns false
        /// without invoking anything. With a delegate, its own return value is passed straight
        /// through; for example, a delegate returning true makes ondrop return true.
        /// </summary>
        public bool ondrop(IHTMLEventObj pEvtObj) { return ((m_ondropDelegate != null) && m_ondropDelegate(pEvtObj)); }
        /// <summary>
        /// Every delegate field is tested on its own, so assigning m_oncutDelegate does not make
        /// onbeforecut fire, and the reverse also holds. Each event needs its own delegate set
        /// before it reaches user code.
        /// </summary>
        public bool onbeforecut(IHTMLEventObj pEvtObj) { return ((m_onbeforecutDelegate != null) && m_onbeforecutDelegate(pEvtObj)); }
        public bool oncut(IHTMLEventObj pEvtObj) { return ((m_oncutDelegate != null) && m_oncutDelegate(pEvtObj)); }
        public bool onbeforecopy(IHTMLEventObj pEvtObj) { return ((m_onbeforecopyDelegate != null) && m_onbeforecopyDelegate(pEvtObj)); }
        public bool oncopy(IHTMLEventObj pEvtObj) { return ((m_oncopyDelegate != null) && m_oncopyDelegate(pEvtObj)); }
        public bool onbeforepaste(IHTMLEventObj pEvtObj) { return ((m_onbeforepasteDelegate != null) && m_onbeforepasteDelegate(pEvtObj)); }
        public bool onpaste(IHTMLEventObj pEvtObj) { return ((m_onpasteDelegate != null) && m_onpasteDelegate(pEvtObj)); }
        public bool oncontextmenu(IHTMLEventObj pEvtObj) { return ((m_oncontextmenuDelegate != null) && m_oncontextmenuDelegate(pEvtObj)); }
        /// <summary>
        /// onrowsdelete, onrowsinserted and oncellchange all return nothing. Whatever their
        /// delegates compute cannot influence the caller; only side effects inside the delegate
        /// matter.
        /// </summary>
        public void onrowsdelete(IHTMLEventObj pEvtObj) { if (m_onrowsdeleteDelegate != null) m_onrowsdeleteDelegate(pEvtObj); }
        public void onrowsinserted(IHTMLEventObj pEvtObj) { if (m_onrowsinsertedDelegate != null) m_onrowsinsertedDelegate(pEvtObj); }
        public void oncellchange(IHTMLEventObj pEvtObj) { if (m_oncellchangeDelegate != null) m_oncellchangeDelegate(pEvtObj); }
        public void onreadystatechange(IHTMLEventObj pEvtObj) { if (m_onreadystatechangeDelegate != null) m_onreadystatechangeDelegate(pEvtObj); }
        public void onlayoutcomplete(IHTMLEventObj pEvtObj) { if (m_onlayoutcompleteDelegate != null) m_onlayoutcompleteDelegate(pEvtObj); }
        public void onpage(IHTMLEventObj pEvtObj) { if (m_onpageDelegate != null) m_onpageDelegate(pEvtObj); }
        public void onmouseenter(IHTMLEventObj pEvtObj) { if (m_onmouseenterDelegate != null) m_onmouseenterDelegate(pEvtObj); }
        public void onmouseleave(IHTMLEventObj pEvtObj) { if (m_onmouseleaveDelegate != null) m_onmouseleaveDelegate(pEvtObj); }
        public void onactivate(IHTMLEventObj pEvtObj) { if (m_onactivateDelegate != null) m_onactivateDelegate(pEvtObj); }
        public void ondeactivate(IHTMLEventObj pEvtObj) { if (m_ondeactivateDelegate != null) m_ondeactivateDelegate(pEvtObj); }
        /// <summary>
        /// onbeforedeactivate and onbeforeactivate return the delegate's bool, unlike the void
        /// onactivate and ondeactivate handlers. Only these two handlers give the delegate a result
        /// that travels back to the event source.
        /// </summary>
        public bool onbeforedeactivate(IHTMLEventObj pEvtObj) { return ((m_onbeforedeactivateDelegate != null) && m_onbeforedeactivateDelegate(pEvtObj)); }
        public bool onbeforeactivate(IHTMLEventObj pEvtObj) { return ((m_onbeforeactivateDelegate != null) && m_onbeforeactivateDelegate(pEvtObj)); }
        public void onfocusin(IHTMLEventObj pEvtObj) { if (m_onfocusinDelegate != null) m_onfocusinDelegate(pEvtObj); }
        public void onfocusout(IHTMLEventObj pEvtObj) { if (m_onfocusoutDelegate != null) m_onfocusoutDelegate(pEvtObj); }
        public void onmove(IHTMLEventObj pEvtObj) { if (m_onmoveDelegate != null) m_onmoveDelegate(pEvtObj); }
        /// <summary>
        /// oncontrolselect, onmovestart and onresizestart return bool, while their matching onmove,
        /// onmoveend and onresizeend handlers are void. A result can therefore be reported back for
        /// the start of a move or resize, but not for its end.
        /// </summary>
        public bool oncontrolselect(IHTMLEventObj pEvtObj) { return ((m_oncontrolselectDelegate != null) && m_oncontrolselectDelegate(pEvtObj)); }
        public bool onmovestart(IHTMLEventObj pEvtObj) { return ((m_onmovestartDelegate != null) && m_onmovestartDelegate(pEvtObj)); }
        public void onmoveend(IHTMLEventObj pEvtObj) { if (m_onmoveendDelegate != null) m_onmoveendDelegate(pEvtObj); }
        public bool onresizestart(IHTMLEventObj pEvtObj) { return ((m_onresizestartDelegate != null) && m_onresizestartDelegate(pEvtObj)); }
        public void onresizeend(IHTMLEventObj pEvtObj) { if (m_onresizeendDelegate != null) m_onresizeendDelegate(pEvtObj); }
        /// <summary>
        /// onmousewheel returns the delegate's bool, whereas the other mouse movement handlers
        /// further down (onmousemove, onmouseover, onmouseout, onmousedown, onmouseup) are void.
        /// </summary>
        public bool onmousewheel(IHTMLEventObj pEvtObj) { return ((m_onmousewheelDelegate != null) && m_onmousewheelDelegate(pEvtObj)); }
        public void onchange(IHTMLEventObj pEvtObj) { if (m_onchangeDelegate != null) m_onchangeDelegate(pEvtObj); }
        public bool onhelp(IHTMLEventObj pEvtObj) { return ((m_onhelpDelegate != null) && m_onhelpDelegate(pEvtObj)); }
        /// <summary>
        /// A missing delegate and a delegate that returns false both produce false here. The caller
        /// receives identical results in the two cases and cannot tell them apart.
        /// </summary>
        public bool onclick(IHTMLEventObj pEvtObj) { return ((m_onclickDelegate != null) && m_onclickDelegate(pEvtObj)); }
        public bool ondblclick(IHTMLEventObj pEvtObj) { return ((m_ondblclickDelegate != null) && m_ondblclickDelegate(pEvtObj)); }
        public bool onkeypress(IHTMLEventObj pEvtObj) { return ((m_onkeypressDelegate != null) && m_onkeypressDelegate(pEvtObj)); }
        /// <summary>
        /// onkeydown and onkeyup are void, but onkeypress above returns bool. Any delegate meant to
        /// report a result for a keystroke can only do so through onkeypress.
        /// </summary>
        public void onkeydown(IHTMLEventObj pEvtObj) { if (m_onkeydownDelegate != null) m_onkeydownDelegate(pEvtObj); }
        public void onkeyup(IHTMLEventObj pEvtObj) { if (m_onkeyupDelegate != null) m_onkeyupDelegate(pEvtObj); }
        public void onmouseout(IHTMLEventObj pEvtObj) { if (m_onmouseoutDelegate != null) m_onmouseoutDelegate(pEvtObj); }
        public void onmouseover(IHTMLEventObj pEvtObj) { if (m_onmouseoverDelegate != null) m_onmouseoverDelegate(pEvtObj); }
        public void onmousemove(IHTMLEventObj pEvtObj) { if (m_onmousemoveDelegate != null) m_onmousemoveDelegate(pEvtObj); }
        public void onmousedown(IHTMLEventObj pEvtObj) { if (m_onmousedownDelegate != null) m_onmousedownDelegate(pEvtObj); }
        public void onmouseup(IHTMLEventObj pEvtObj) { if (m_onmouseupDelegate != null) m_onmouseupDelegate(pEvtObj); }
        public bool onselectstart(IHTMLEventObj pEvtObj) { return ((m_onselectstartDelegate != null) && m_onselectstartDelegate(pEvtObj)); }
        public void onfilterchange(IHTMLEventObj pEvtObj) { if (m_onfilterchangeDelegate != null) m_onfilterchangeDelegate(pEvtObj); }
        public bool ondragstart(IHTMLEventObj pEvtObj) { return ((m_ondragstartDelegate != null) && m_ondragstartDelegate(pEvtObj)); }
        /// <summary>
        /// In the update group, onbeforeupdate and onerrorupdate return the delegate's bool, while
        /// onafterupdate is void. For example, with m_onbeforeupdateDelegate unset, onbeforeupdate
        /// returns false.
        /// </summary>
        public bool onbeforeupdate(IHTMLEventObj pEvtObj) { return ((m_onbeforeupdateDelegate != null) && m_onbeforeupdateDelegate(pEvtObj)); }
        public void onafterupdate(IHTMLEventObj pEvtObj) { if (m_onafterupdateDelegate != null) m_onafterupdateDelegate(pEvtObj); }
        public bool onerrorupdate(IHTMLEventObj pEvtObj) { return ((m_onerrorupdateDelegate != null) && m_onerrorupdateDelegate(pEvtObj)); }
        /// <summary>
        /// onrowexit passes back the delegate's bool, while the neighbouring onrowenter and the
        /// dataset handlers are void.
        /// </summary>
        public bool onrowexit(IHTMLEventObj pEvtObj) { return ((m_onrowexitDelegate != null) && m_onrowexitDelegate(pEvtObj)); }
        public void onrowenter(IHTMLEventObj pEvtObj) { if (m_onrowenterDelegate != null) m_onrowenterDelegate(pEvtObj); }
        public void ondatasetchanged(IHTMLEventObj pEvtObj) { if (m_ondatasetchangedDelegate != null) m_ondatasetchangedDelegate(pEvtObj); }
        public void ondataavailable(IHTMLEventObj pEvtObj) { if (m_ondataavailableDelegate != null) m_ondataavailableDelegate(pEvtObj); }
        public void ondatasetcomplete(IHTMLEventObj pEvtObj) { if (m_ondatasetcompleteDelegate != null) m_ondatasetcompleteDelegate(pEvtObj); }
        public void onlosecapture(IHTMLEventObj pEvtObj) { if (m_onlosecaptureDelegate != null) m_onlosecaptureDelegate(pEvtObj); }
        public void onpropertychange(IHTMLEventObj pEvtObj) { if (m_onpropertychangeDelegate != null) m_onpropertychangeDelegate(pEvtObj); }
        public void onscroll(IHTMLEventObj pEvtObj) { if (m_onscrollDelegate != null) m_onscrollDelegate(pEvtObj); }
        public void onfocus(IHTMLEventObj pEvtObj) { if (m_onfocusDelegate != null) m_onfocusDelegate(pEvtObj); }
        public void onblur(IHTMLEventObj pEvtObj) { if (m_onblurDelegate != null) m_onblurDelegate(pEvtObj); }
        public void onresize(IHTMLEventObj pEvtObj) { if (m_onresizeDelegate != null) m_onresizeDelegate(pEvtObj); }
        /// <summary>
        /// Among the drag handlers, ondrag, ondragenter, ondragover, ondragstart and ondrop return
        /// the delegate's bool, while ondragend and ondragleave are void.
        /// </summary>
        public bool ondrag(IHTMLEventObj pEvtObj) { return ((m_ondragDelegate != null) && m_ondragDelegate(pEvtObj)); }
        public void ondragend(IHTMLEventObj pEvtObj) { if (m_ondragendDelegate != null) m_ondragendDelegate(pEvtObj); }
        public bool ondragenter(IHTMLEventObj pEvtObj) { return ((m_ondragenterDelegate != null) && m_ondragenterDelegate(pEvtObj)); }
        public bool ondragover(IHTMLEventObj pEvtObj) { return ((m_ondragoverDelegate != null) && m_ondragoverDelegate(pEvtObj)); }
        // -------------------------------------------------------------------------
        // The default and only constructor 
        // -------------------------------------------------------------------------
        internal HTMLSelectElementEvents2_SinkHelper()
        {
            // Set of delegates and cookie initializations...
            m_dwCookie = 0;
            // Starting each delegate at null is the state every handler above tests first. A newly
            // built instance therefore answers every void event with no action and every bool
            // event with false.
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
            m_onchangeDelegate = null;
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
            // The handlers above and the assignments here follow the same event list. An event
            // added to one needs a matching null assignment here, or its handler would test a
            // field the constructor never explicitly cleared.
            m_ondragoverDelegate = null;
        }
    }
}
