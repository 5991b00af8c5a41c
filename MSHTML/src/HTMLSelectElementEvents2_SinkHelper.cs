namespace MSHTML
{
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibType(
        System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed partial class HTMLSelectElementEvents2_SinkHelper : HTMLSelectElementEvents2
    {
        /// <summary>
        /// Each handler checks its own delegate for null before calling, so an event with nothing
        /// registered is a no-op and never throws a NullReferenceException back into the browser's
        /// COM call.
        /// </summary>
        public void ondragleave(IHTMLEventObj a) { if (m_ondragleaveDelegate != null) m_ondragleaveDelegate(a); }
        /// <summary>
        /// Cancellable events return the handler's answer; with no handler the &amp;&amp;
        /// short-circuits to false, which is the "not handled" result reported to the browser. The
        /// delegate is only invoked when it is non-null.
        /// </summary>
        public bool ondrop(IHTMLEventObj a) { return ((m_ondropDelegate != null) && m_ondropDelegate(a)); }
        public bool onbeforecut(IHTMLEventObj a) { return ((m_onbeforecutDelegate != null) && m_onbeforecutDelegate(a)); }
        public bool oncut(IHTMLEventObj a) { return ((m_oncutDelegate != null) && m_oncutDelegate(a)); }
        public bool onbeforecopy(IHTMLEventObj a) { return ((m_onbeforecopyDelegate != null) && m_onbeforecopyDelegate(a)); }
        public bool oncopy(IHTMLEventObj a) { return ((m_oncopyDelegate != null) && m_oncopyDelegate(a)); }
        public bool onbeforepaste(IHTMLEventObj a) { return ((m_onbeforepasteDelegate != null) && m_onbeforepasteDelegate(a)); }
        public bool onpaste(IHTMLEventObj a) { return ((m_onpasteDelegate != null) && m_onpasteDelegate(a)); }
        /// <summary>
        /// A false return here, as for every bool event, comes either from an unset delegate or
        /// from a handler that chose false; the caller cannot tell the two apart.
        /// </summary>
        public bool oncontextmenu(IHTMLEventObj a) { return ((m_oncontextmenuDelegate != null) && m_oncontextmenuDelegate(a)); }
        /// <summary>
        /// Void events have no answer to give back, so the handler's outcome is never reported;
        /// only the call itself reaches the host.
        /// </summary>
        public void onrowsdelete(IHTMLEventObj a) { if (m_onrowsdeleteDelegate != null) m_onrowsdeleteDelegate(a); }
        public void onrowsinserted(IHTMLEventObj a) { if (m_onrowsinsertedDelegate != null) m_onrowsinsertedDelegate(a); }
        public void oncellchange(IHTMLEventObj a) { if (m_oncellchangeDelegate != null) m_oncellchangeDelegate(a); }
        public void onreadystatechange(IHTMLEventObj a) { if (m_onreadystatechangeDelegate != null) m_onreadystatechangeDelegate(a); }
        public void onlayoutcomplete(IHTMLEventObj a) { if (m_onlayoutcompleteDelegate != null) m_onlayoutcompleteDelegate(a); }
        public void onpage(IHTMLEventObj a) { if (m_onpageDelegate != null) m_onpageDelegate(a); }
        public void onmouseenter(IHTMLEventObj a) { if (m_onmouseenterDelegate != null) m_onmouseenterDelegate(a); }
        public void onmouseleave(IHTMLEventObj a) { if (m_onmouseleaveDelegate != null) m_onmouseleaveDelegate(a); }
        public void onactivate(IHTMLEventObj a) { if (m_onactivateDelegate != null) m_onactivateDelegate(a); }
        public void ondeactivate(IHTMLEventObj a) { if (m_ondeactivateDelegate != null) m_ondeactivateDelegate(a); }
        /// <summary>
        /// The "before" events return a value while their matching plain events (onactivate,
        /// ondeactivate) are void, so a handler can only answer on the "before" side of each pair.
        /// </summary>
        public bool onbeforedeactivate(IHTMLEventObj a) { return ((m_onbeforedeactivateDelegate != null) && m_onbeforedeactivateDelegate(a)); }
        public bool onbeforeactivate(IHTMLEventObj a) { return ((m_onbeforeactivateDelegate != null) && m_onbeforeactivateDelegate(a)); }
        public void onfocusin(IHTMLEventObj a) { if (m_onfocusinDelegate != null) m_onfocusinDelegate(a); }
        public void onfocusout(IHTMLEventObj a) { if (m_onfocusoutDelegate != null) m_onfocusoutDelegate(a); }
        public void onmove(IHTMLEventObj a) { if (m_onmoveDelegate != null) m_onmoveDelegate(a); }
        /// <summary>
        /// Start events such as onmovestart and onresizestart return the handler's answer, but
        /// their end events are void; keep the signatures as the interface declares them, because
        /// each method implements a member of HTMLSelectElementEvents2.
        /// </summary>
        public bool oncontrolselect(IHTMLEventObj a) { return ((m_oncontrolselectDelegate != null) && m_oncontrolselectDelegate(a)); }
        public bool onmovestart(IHTMLEventObj a) { return ((m_onmovestartDelegate != null) && m_onmovestartDelegate(a)); }
        public void onmoveend(IHTMLEventObj a) { if (m_onmoveendDelegate != null) m_onmoveendDelegate(a); }
        public bool onresizestart(IHTMLEventObj a) { return ((m_onresizestartDelegate != null) && m_onresizestartDelegate(a)); }
        public void onresizeend(IHTMLEventObj a) { if (m_onresizeendDelegate != null) m_onresizeendDelegate(a); }
        public bool onmousewheel(IHTMLEventObj a) { return ((m_onmousewheelDelegate != null) && m_onmousewheelDelegate(a)); }
        /// <summary>
        /// onchange is void, so a handler cannot answer the change event through this method.
        /// </summary>
        public void onchange(IHTMLEventObj a) { if (m_onchangeDelegate != null) m_onchangeDelegate(a); }
        public bool onhelp(IHTMLEventObj a) { return ((m_onhelpDelegate != null) && m_onhelpDelegate(a)); }
        /// <summary>
        /// onclick and ondblclick return bool, while onmousedown and onmouseup are void; any answer
        /// for a click must come from the click handlers.
        /// </summary>
        public bool onclick(IHTMLEventObj a) { return ((m_onclickDelegate != null) && m_onclickDelegate(a)); }
        public bool ondblclick(IHTMLEventObj a) { return ((m_ondblclickDelegate != null) && m_ondblclickDelegate(a)); }
        public bool onkeypress(IHTMLEventObj a) { return ((m_onkeypressDelegate != null) && m_onkeypressDelegate(a)); }
        /// <summary>
        /// Only onkeypress returns a value among the key events; onkeydown and onkeyup always
        /// discard the outcome.
        /// </summary>
        public void onkeydown(IHTMLEventObj a) { if (m_onkeydownDelegate != null) m_onkeydownDelegate(a); }
        public void onkeyup(IHTMLEventObj a) { if (m_onkeyupDelegate != null) m_onkeyupDelegate(a); }
        public void onmouseout(IHTMLEventObj a) { if (m_onmouseoutDelegate != null) m_onmouseoutDelegate(a); }
        public void onmouseover(IHTMLEventObj a) { if (m_onmouseoverDelegate != null) m_onmouseoverDelegate(a); }
        public void onmousemove(IHTMLEventObj a) { if (m_onmousemoveDelegate != null) m_onmousemoveDelegate(a); }
        public void onmousedown(IHTMLEventObj a) { if (m_onmousedownDelegate != null) m_onmousedownDelegate(a); }
        public void onmouseup(IHTMLEventObj a) { if (m_onmouseupDelegate != null) m_onmouseupDelegate(a); }
        /// <summary>
        /// onselectstart returns the handler's answer, or false when none is set.
        /// </summary>
        public bool onselectstart(IHTMLEventObj a) { return ((m_onselectstartDelegate != null) && m_onselectstartDelegate(a)); }
        public void onfilterchange(IHTMLEventObj a) { if (m_onfilterchangeDelegate != null) m_onfilterchangeDelegate(a); }
        public bool ondragstart(IHTMLEventObj a) { return ((m_ondragstartDelegate != null) && m_ondragstartDelegate(a)); }
        public bool onbeforeupdate(IHTMLEventObj a) { return ((m_onbeforeupdateDelegate != null) && m_onbeforeupdateDelegate(a)); }
        public void onafterupdate(IHTMLEventObj a) { if (m_onafterupdateDelegate != null) m_onafterupdateDelegate(a); }
        public bool onerrorupdate(IHTMLEventObj a) { return ((m_onerrorupdateDelegate != null) && m_onerrorupdateDelegate(a)); }
        public bool onrowexit(IHTMLEventObj a) { return ((m_onrowexitDelegate != null) && m_onrowexitDelegate(a)); }
        public void onrowenter(IHTMLEventObj a) { if (m_onrowenterDelegate != null) m_onrowenterDelegate(a); }
        public void ondatasetchanged(IHTMLEventObj a) { if (m_ondatasetchangedDelegate != null) m_ondatasetchangedDelegate(a); }
        public void ondataavailable(IHTMLEventObj a) { if (m_ondataavailableDelegate != null) m_ondataavailableDelegate(a); }
        public void ondatasetcomplete(IHTMLEventObj a) { if (m_ondatasetcompleteDelegate != null) m_ondatasetcompleteDelegate(a); }
        public void onlosecapture(IHTMLEventObj a) { if (m_onlosecaptureDelegate != null) m_onlosecaptureDelegate(a); }
        public void onpropertychange(IHTMLEventObj a) { if (m_onpropertychangeDelegate != null) m_onpropertychangeDelegate(a); }
        public void onscroll(IHTMLEventObj a) { if (m_onscrollDelegate != null) m_onscrollDelegate(a); }
        public void onfocus(IHTMLEventObj a) { if (m_onfocusDelegate != null) m_onfocusDelegate(a); }
        public void onblur(IHTMLEventObj a) { if (m_onblurDelegate != null) m_onblurDelegate(a); }
        public void onresize(IHTMLEventObj a) { if (m_onresizeDelegate != null) m_onresizeDelegate(a); }
        /// <summary>
        /// Among the drag events, ondragstart, ondrag, ondragenter, ondragover and ondrop return
        /// bool, while ondragend and ondragleave are void.
        /// </summary>
        public bool ondrag(IHTMLEventObj a) { return ((m_ondragDelegate != null) && m_ondragDelegate(a)); }
        public void ondragend(IHTMLEventObj a) { if (m_ondragendDelegate != null) m_ondragendDelegate(a); }
        public bool ondragenter(IHTMLEventObj a) { return ((m_ondragenterDelegate != null) && m_ondragenterDelegate(a)); }
        public bool ondragover(IHTMLEventObj a) { return ((m_ondragoverDelegate != null) && m_ondragoverDelegate(a)); }
        // -------------------------------------------------------------------------
        // The default and only constructor 
        // -------------------------------------------------------------------------
        internal HTMLSelectElementEvents2_SinkHelper()
        {
            // Set of delegates and cookie initializations...
            m_dwCookie = 0;
            // Every delegate starts null, so until a handler is assigned each bool event returns
            // false and each void event does nothing. A new event added to the class needs its own
            // field set to null here and a matching null check in its method.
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
            m_ondragoverDelegate = null;
        }
    }
}
