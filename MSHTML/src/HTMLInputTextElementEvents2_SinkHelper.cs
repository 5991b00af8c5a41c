namespace MSHTML
{
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed partial class HTMLInputTextElementEvents2_SinkHelper : HTMLInputTextElementEvents2
    {
        /// <summary>
        /// The constructor is internal, so only code in this assembly can create a sink. Callers
        /// elsewhere receive events only through instances made here.
        /// </summary>
        internal HTMLInputTextElementEvents2_SinkHelper()
        {
            // The cookie starts at zero and keeps that value until other code in the class assigns
            // one.
            m_dwCookie = 0;
            // Every handler starts unattached, so each event method below takes its "no handler"
            // path until a delegate is assigned. Reference fields already default to null in the
            // CLR, so these assignments state the starting state explicitly rather than change it.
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
        /// Each method must keep the exact name, parameter and return type declared by
        /// HTMLInputTextElementEvents2, or the class no longer implements the interface. That is
        /// why some events return bool and others return void, even closely related pairs such as
        /// onchange (bool) and onselect (void). When no delegate is attached, a void event is
        /// simply dropped. An exception thrown by a handler is not caught here and reaches whoever
        /// raised the event.
        /// </summary>
        public void onload(IHTMLEventObj a) { if (m_onloadDelegate != null) m_onloadDelegate(a); }
        public void onerror(IHTMLEventObj a) { if (m_onerrorDelegate != null) m_onerrorDelegate(a); }
        public void onabort(IHTMLEventObj a) { if (m_onabortDelegate != null) m_onabortDelegate(a); }
        public void ondragleave(IHTMLEventObj a) { if (m_ondragleaveDelegate != null) m_ondragleaveDelegate(a); }
        /// <summary>
        /// The cancellable events return the handler's answer to the browser, which decides whether
        /// the default action goes ahead. Because `&amp;&amp;` short-circuits, an unset delegate is
        /// never called and the method returns false. A maintainer changing that default changes
        /// what every unhandled cancellable event reports.
        /// </summary>
        public bool ondrop(IHTMLEventObj a) { return m_ondropDelegate != null && m_ondropDelegate(a); }
        public bool onbeforecut(IHTMLEventObj a) { return m_onbeforecutDelegate != null && m_onbeforecutDelegate(a); }
        public bool oncut(IHTMLEventObj a) { return m_oncutDelegate != null && m_oncutDelegate(a); }
        public bool onbeforecopy(IHTMLEventObj a) { return m_onbeforecopyDelegate != null && m_onbeforecopyDelegate(a); }
        public bool oncopy(IHTMLEventObj a) { return m_oncopyDelegate != null && m_oncopyDelegate(a); }
        public bool onbeforepaste(IHTMLEventObj a) { return m_onbeforepasteDelegate != null && m_onbeforepasteDelegate(a); }
        public bool onpaste(IHTMLEventObj a) { return m_onpasteDelegate != null && m_onpasteDelegate(a); }
        public bool oncontextmenu(IHTMLEventObj a) { return m_oncontextmenuDelegate != null && m_oncontextmenuDelegate(a); }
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
        /// The "before" activation events can veto a focus change through their return value.
        /// onactivate and ondeactivate only report that the change happened.
        /// </summary>
        public bool onbeforedeactivate(IHTMLEventObj a) { return m_onbeforedeactivateDelegate != null && m_onbeforedeactivateDelegate(a); }
        public bool onbeforeactivate(IHTMLEventObj a) { return m_onbeforeactivateDelegate != null && m_onbeforeactivateDelegate(a); }
        public void onfocusin(IHTMLEventObj a) { if (m_onfocusinDelegate != null) m_onfocusinDelegate(a); }
        public void onfocusout(IHTMLEventObj a) { if (m_onfocusoutDelegate != null) m_onfocusoutDelegate(a); }
        public void onmove(IHTMLEventObj a) { if (m_onmoveDelegate != null) m_onmoveDelegate(a); }
        public bool oncontrolselect(IHTMLEventObj a) { return m_oncontrolselectDelegate != null && m_oncontrolselectDelegate(a); }
        public bool onmovestart(IHTMLEventObj a) { return m_onmovestartDelegate != null && m_onmovestartDelegate(a); }
        public void onmoveend(IHTMLEventObj a) { if (m_onmoveendDelegate != null) m_onmoveendDelegate(a); }
        public bool onresizestart(IHTMLEventObj a) { return m_onresizestartDelegate != null && m_onresizestartDelegate(a); }
        public void onresizeend(IHTMLEventObj a) { if (m_onresizeendDelegate != null) m_onresizeendDelegate(a); }
        /// <summary>
        /// onmousewheel returns the handler's answer, while the other mouse movement and button
        /// events return nothing.
        /// </summary>
        public bool onmousewheel(IHTMLEventObj a) { return m_onmousewheelDelegate != null && m_onmousewheelDelegate(a); }
        /// <summary>
        /// Unlike most input-change events, onchange is cancellable in this interface. With no
        /// handler it reports false.
        /// </summary>
        public bool onchange(IHTMLEventObj a) { return m_onchangeDelegate != null && m_onchangeDelegate(a); }
        public void onselect(IHTMLEventObj a) { if (m_onselectDelegate != null) m_onselectDelegate(a); }
        public bool onhelp(IHTMLEventObj a) { return m_onhelpDelegate != null && m_onhelpDelegate(a); }
        public bool onclick(IHTMLEventObj a) { return m_onclickDelegate != null && m_onclickDelegate(a); }
        public bool ondblclick(IHTMLEventObj a) { return m_ondblclickDelegate != null && m_ondblclickDelegate(a); }
        /// <summary>
        /// Of the three key events, only onkeypress returns a value that can cancel the keystroke.
        /// onkeydown and onkeyup are notifications only.
        /// </summary>
        public bool onkeypress(IHTMLEventObj a) { return m_onkeypressDelegate != null && m_onkeypressDelegate(a); }
        public void onkeydown(IHTMLEventObj a) { if (m_onkeydownDelegate != null) m_onkeydownDelegate(a); }
        public void onkeyup(IHTMLEventObj a) { if (m_onkeyupDelegate != null) m_onkeyupDelegate(a); }
        public void onmouseout(IHTMLEventObj a) { if (m_onmouseoutDelegate != null) m_onmouseoutDelegate(a); }
        public void onmouseover(IHTMLEventObj a) { if (m_onmouseoverDelegate != null) m_onmouseoverDelegate(a); }
        public void onmousemove(IHTMLEventObj a) { if (m_onmousemoveDelegate != null) m_onmousemoveDelegate(a); }
        public void onmousedown(IHTMLEventObj a) { if (m_onmousedownDelegate != null) m_onmousedownDelegate(a); }
        public void onmouseup(IHTMLEventObj a) { if (m_onmouseupDelegate != null) m_onmouseupDelegate(a); }
        public bool onselectstart(IHTMLEventObj a) { return m_onselectstartDelegate != null && m_onselectstartDelegate(a); }
        public void onfilterchange(IHTMLEventObj a) { if (m_onfilterchangeDelegate != null) m_onfilterchangeDelegate(a); }
        public bool ondragstart(IHTMLEventObj a) { return m_ondragstartDelegate != null && m_ondragstartDelegate(a); }
        /// <summary>
        /// onbeforeupdate, onerrorupdate and onrowexit return the handler's answer, which can stop
        /// a data-bound update or a row change. The matching after events are void.
        /// </summary>
        public bool onbeforeupdate(IHTMLEventObj a) { return m_onbeforeupdateDelegate != null && m_onbeforeupdateDelegate(a); }
        public void onafterupdate(IHTMLEventObj a) { if (m_onafterupdateDelegate != null) m_onafterupdateDelegate(a); }
        public bool onerrorupdate(IHTMLEventObj a) { return m_onerrorupdateDelegate != null && m_onerrorupdateDelegate(a); }
        public bool onrowexit(IHTMLEventObj a) { return m_onrowexitDelegate != null && m_onrowexitDelegate(a); }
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
        /// Drag events are split. ondrag, ondragenter, ondragover and ondrop return the handler's
        /// answer, and ondragleave and ondragend return nothing. Keep each signature as it is when
        /// editing nearby lines.
        /// </summary>
        public bool ondrag(IHTMLEventObj a) { return m_ondragDelegate != null && m_ondragDelegate(a); }
        public void ondragend(IHTMLEventObj a) { if (m_ondragendDelegate != null) m_ondragendDelegate(a); }
        public bool ondragenter(IHTMLEventObj a) { return m_ondragenterDelegate != null && m_ondragenterDelegate(a); }
        public bool ondragover(IHTMLEventObj a) { return m_ondragoverDelegate != null && m_ondragoverDelegate(a); }
    }
}
