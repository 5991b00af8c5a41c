namespace MSHTML;

[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public sealed partial class HTMLTextContainerEvents2_SinkHelper : MSHTML.HTMLTextContainerEvents2
{
    /// <summary>
    /// The engine calls this for each forwarded event. Void events have no result to report, so
    /// when no handler is attached the call does nothing and no exception is raised.
    /// </summary>
    public void ondragleave(MSHTML.IHTMLEventObj a)
    {
        // The null check is the only guard. The event object is passed to the handler exactly as
        // the engine supplied it.
        if (m_ondragleaveDelegate != null)
        {
            m_ondragleaveDelegate(a);
        }
    }

    /// <summary>
    /// A drop with no handler attached returns false. A handler's return value goes straight back
    /// to the engine as the event's result, so the handler decides the outcome.
    /// </summary>
    public bool ondrop(MSHTML.IHTMLEventObj a)
    {
        // The && short-circuits, so a missing handler is never invoked and gives false. A handler
        // must not return true by accident.
        return m_ondropDelegate != null && m_ondropDelegate(a);
    }

    /// <summary>
    /// The before-cut, before-copy and before-paste events each return the handler's answer, or
    /// false when no handler is attached. Their matching cut, copy and paste events follow the same
    /// rule.
    /// </summary>
    public bool onbeforecut(MSHTML.IHTMLEventObj a)
    {
        return m_onbeforecutDelegate != null && m_onbeforecutDelegate(a);
    }

    public bool oncut(MSHTML.IHTMLEventObj a)
    {
        return m_oncutDelegate != null && m_oncutDelegate(a);
    }

    public bool onbeforecopy(MSHTML.IHTMLEventObj a)
    {
        return m_onbeforecopyDelegate != null && m_onbeforecopyDelegate(a);
    }

    public bool oncopy(MSHTML.IHTMLEventObj a)
    {
        return m_oncopyDelegate != null && m_oncopyDelegate(a);
    }

    public bool onbeforepaste(MSHTML.IHTMLEventObj a)
    {
        return m_onbeforepasteDelegate != null && m_onbeforepasteDelegate(a);
    }

    public bool onpaste(MSHTML.IHTMLEventObj a)
    {
        return m_onpasteDelegate != null && m_onpasteDelegate(a);
    }

    /// <summary>
    /// A context-menu request returns the handler's answer, or false when no handler is attached.
    /// </summary>
    public bool oncontextmenu(MSHTML.IHTMLEventObj a)
    {
        return m_oncontextmenuDelegate != null && m_oncontextmenuDelegate(a);
    }

    /// <summary>
    /// Row, cell and data set notifications return nothing. With no handler attached they are
    /// ignored.
    /// </summary>
    public void onrowsdelete(MSHTML.IHTMLEventObj a)
    {
        if (m_onrowsdeleteDelegate != null)
        {
            m_onrowsdeleteDelegate(a);
        }
    }

    public void onrowsinserted(MSHTML.IHTMLEventObj a)
    {
        if (m_onrowsinsertedDelegate != null)
        {
            m_onrowsinsertedDelegate(a);
        }
    }

    public void oncellchange(MSHTML.IHTMLEventObj a)
    {
        if (m_oncellchangeDelegate != null)
        {
            m_oncellchangeDelegate(a);
        }
    }

    public void onreadystatechange(MSHTML.IHTMLEventObj a)
    {
        if (m_onreadystatechangeDelegate != null)
        {
            m_onreadystatechangeDelegate(a);
        }
    }

    public void onlayoutcomplete(MSHTML.IHTMLEventObj a)
    {
        if (m_onlayoutcompleteDelegate != null)
        {
            m_onlayoutcompleteDelegate(a);
        }
    }

    public void onpage(MSHTML.IHTMLEventObj a)
    {
        if (m_onpageDelegate != null)
        {
            m_onpageDelegate(a);
        }
    }

    public void onmouseenter(MSHTML.IHTMLEventObj a)
    {
        if (m_onmouseenterDelegate != null)
        {
            m_onmouseenterDelegate(a);
        }
    }

    public void onmouseleave(MSHTML.IHTMLEventObj a)
    {
        if (m_onmouseleaveDelegate != null)
        {
            m_onmouseleaveDelegate(a);
        }
    }

    public void onactivate(MSHTML.IHTMLEventObj a)
    {
        if (m_onactivateDelegate != null)
        {
            m_onactivateDelegate(a);
        }
    }

    public void ondeactivate(MSHTML.IHTMLEventObj a)
    {
        if (m_ondeactivateDelegate != null)
        {
            m_ondeactivateDelegate(a);
        }
    }

    /// <summary>
    /// The before-deactivate and before-activate events return a result to the engine, unlike the
    /// plain activate and deactivate events, which return nothing.
    /// </summary>
    public bool onbeforedeactivate(MSHTML.IHTMLEventObj a)
    {
        return m_onbeforedeactivateDelegate != null && m_onbeforedeactivateDelegate(a);
    }

    public bool onbeforeactivate(MSHTML.IHTMLEventObj a)
    {
        return m_onbeforeactivateDelegate != null && m_onbeforeactivateDelegate(a);
    }

    public void onfocusin(MSHTML.IHTMLEventObj a)
    {
        if (m_onfocusinDelegate != null)
        {
            m_onfocusinDelegate(a);
        }
    }

    public void onfocusout(MSHTML.IHTMLEventObj a)
    {
        if (m_onfocusoutDelegate != null)
        {
            m_onfocusoutDelegate(a);
        }
    }

    public void onmove(MSHTML.IHTMLEventObj a)
    {
        if (m_onmoveDelegate != null)
        {
            m_onmoveDelegate(a);
        }
    }

    /// <summary>
    /// Control selection, move start and resize start are the cancellable events in the move and
    /// resize group. Move, move end and resize end return nothing.
    /// </summary>
    public bool oncontrolselect(MSHTML.IHTMLEventObj a)
    {
        return m_oncontrolselectDelegate != null && m_oncontrolselectDelegate(a);
    }

    public bool onmovestart(MSHTML.IHTMLEventObj a)
    {
        return m_onmovestartDelegate != null && m_onmovestartDelegate(a);
    }

    public void onmoveend(MSHTML.IHTMLEventObj a)
    {
        if (m_onmoveendDelegate != null)
        {
            m_onmoveendDelegate(a);
        }
    }

    public bool onresizestart(MSHTML.IHTMLEventObj a)
    {
        return m_onresizestartDelegate != null && m_onresizestartDelegate(a);
    }

    public void onresizeend(MSHTML.IHTMLEventObj a)
    {
        if (m_onresizeendDelegate != null)
        {
            m_onresizeendDelegate(a);
        }
    }

    /// <summary>
    /// A mouse-wheel event returns the handler's answer, or false when no handler is attached.
    /// </summary>
    public bool onmousewheel(MSHTML.IHTMLEventObj a)
    {
        return m_onmousewheelDelegate != null && m_onmousewheelDelegate(a);
    }

    public void onchange(MSHTML.IHTMLEventObj a)
    {
        if (m_onchangeDelegate != null)
        {
            m_onchangeDelegate(a);
        }
    }

    public void onselect(MSHTML.IHTMLEventObj a)
    {
        if (m_onselectDelegate != null)
        {
            m_onselectDelegate(a);
        }
    }

    public bool onhelp(MSHTML.IHTMLEventObj a)
    {
        return m_onhelpDelegate != null && m_onhelpDelegate(a);
    }

    /// <summary>
    /// Click, double-click and key-press return a result. Key-down, key-up and the other mouse
    /// events return nothing, so their handlers' answers are never reported.
    /// </summary>
    public bool onclick(MSHTML.IHTMLEventObj a)
    {
        return m_onclickDelegate != null && m_onclickDelegate(a);
    }

    public bool ondblclick(MSHTML.IHTMLEventObj a)
    {
        return m_ondblclickDelegate != null && m_ondblclickDelegate(a);
    }

    public bool onkeypress(MSHTML.IHTMLEventObj a)
    {
        return m_onkeypressDelegate != null && m_onkeypressDelegate(a);
    }

    public void onkeydown(MSHTML.IHTMLEventObj a)
    {
        if (m_onkeydownDelegate != null)
        {
            m_onkeydownDelegate(a);
        }
    }

    public void onkeyup(MSHTML.IHTMLEventObj a)
    {
        if (m_onkeyupDelegate != null)
        {
            m_onkeyupDelegate(a);
        }
    }

    public void onmouseout(MSHTML.IHTMLEventObj a)
    {
        if (m_onmouseoutDelegate != null)
        {
            m_onmouseoutDelegate(a);
        }
    }

    public void onmouseover(MSHTML.IHTMLEventObj a)
    {
        if (m_onmouseoverDelegate != null)
        {
            m_onmouseoverDelegate(a);
        }
    }

    public void onmousemove(MSHTML.IHTMLEventObj a)
    {
        if (m_onmousemoveDelegate != null)
        {
            m_onmousemoveDelegate(a);
        }
    }

    public void onmousedown(MSHTML.IHTMLEventObj a)
    {
        if (m_onmousedownDelegate != null)
        {
            m_onmousedownDelegate(a);
        }
    }

    public void onmouseup(MSHTML.IHTMLEventObj a)
    {
        if (m_onmouseupDelegate != null)
        {
            m_onmouseupDelegate(a);
        }
    }

    /// <summary>
    /// A select-start event returns the handler's answer, or false when no handler is attached.
    /// </summary>
    public bool onselectstart(MSHTML.IHTMLEventObj a)
    {
        return m_onselectstartDelegate != null && m_onselectstartDelegate(a);
    }

    public void onfilterchange(MSHTML.IHTMLEventObj a)
    {
        if (m_onfilterchangeDelegate != null)
        {
            m_onfilterchangeDelegate(a);
        }
    }

    /// <summary>
    /// A drag-start event returns the handler's answer, or false when no handler is attached. The
    /// same rule applies to drag, drag-enter and drag-over further down.
    /// </summary>
    public bool ondragstart(MSHTML.IHTMLEventObj a)
    {
        return m_ondragstartDelegate != null && m_ondragstartDelegate(a);
    }

    /// <summary>
    /// Before-update, error-update and row-exit return a result to the engine. After-update,
    /// row-enter and the data set events only notify.
    /// </summary>
    public bool onbeforeupdate(MSHTML.IHTMLEventObj a)
    {
        return m_onbeforeupdateDelegate != null && m_onbeforeupdateDelegate(a);
    }

    public void onafterupdate(MSHTML.IHTMLEventObj a)
    {
        if (m_onafterupdateDelegate != null)
        {
            m_onafterupdateDelegate(a);
        }
    }

    public bool onerrorupdate(MSHTML.IHTMLEventObj a)
    {
        return m_onerrorupdateDelegate != null && m_onerrorupdateDelegate(a);
    }

    public bool onrowexit(MSHTML.IHTMLEventObj a)
    {
        return m_onrowexitDelegate != null && m_onrowexitDelegate(a);
    }

    public void onrowenter(MSHTML.IHTMLEventObj a)
    {
        if (m_onrowenterDelegate != null)
        {
            m_onrowenterDelegate(a);
        }
    }

    public void ondatasetchanged(MSHTML.IHTMLEventObj a)
    {
        if (m_ondatasetchangedDelegate != null)
        {
            m_ondatasetchangedDelegate(a);
        }
    }

    public void ondataavailable(MSHTML.IHTMLEventObj a)
    {
        if (m_ondataavailableDelegate != null)
        {
            m_ondataavailableDelegate(a);
        }
    }

    public void ondatasetcomplete(MSHTML.IHTMLEventObj a)
    {
        if (m_ondatasetcompleteDelegate != null)
        {
            m_ondatasetcompleteDelegate(a);
        }
    }

    public void onlosecapture(MSHTML.IHTMLEventObj a)
    {
        if (m_onlosecaptureDelegate != null)
        {
            m_onlosecaptureDelegate(a);
        }
    }

    public void onpropertychange(MSHTML.IHTMLEventObj a)
    {
        if (m_onpropertychangeDelegate != null)
        {
            m_onpropertychangeDelegate(a);
        }
    }

    public void onscroll(MSHTML.IHTMLEventObj a)
    {
        if (m_onscrollDelegate != null)
        {
            m_onscrollDelegate(a);
        }
    }

    public void onfocus(MSHTML.IHTMLEventObj a)
    {
        if (m_onfocusDelegate != null)
        {
            m_onfocusDelegate(a);
        }
    }

    public void onblur(MSHTML.IHTMLEventObj a)
    {
        if (m_onblurDelegate != null)
        {
            m_onblurDelegate(a);
        }
    }

    public void onresize(MSHTML.IHTMLEventObj a)
    {
        if (m_onresizeDelegate != null)
        {
            m_onresizeDelegate(a);
        }
    }

    /// <summary>
    /// A drag event returns the handler's answer, or false when no handler is attached.
    /// </summary>
    public bool ondrag(MSHTML.IHTMLEventObj a)
    {
        return m_ondragDelegate != null && m_ondragDelegate(a);
    }

    /// <summary>
    /// Drag end returns nothing, unlike drag, drag-enter and drag-over.
    /// </summary>
    public void ondragend(MSHTML.IHTMLEventObj a)
    {
        if (m_ondragendDelegate != null)
        {
            m_ondragendDelegate(a);
        }
    }

    public bool ondragenter(MSHTML.IHTMLEventObj a)
    {
        return m_ondragenterDelegate != null && m_ondragenterDelegate(a);
    }

    public bool ondragover(MSHTML.IHTMLEventObj a)
    {
        return m_ondragoverDelegate != null && m_ondragoverDelegate(a);
    }

    /// <summary>
    /// The constructor is internal, so code outside this assembly cannot create the sink. It starts
    /// with a cookie of zero and no handlers, so every event is ignored or answered with false
    /// until a handler is assigned.
    /// </summary>
    internal HTMLTextContainerEvents2_SinkHelper()
    {
        // The cookie starts at zero. Nothing in this class reads or changes it.
        m_dwCookie = 0;
        // Every handler field starts as null. Each event method checks for null before calling its
        // handler, so an event that arrives before a handler is set does nothing.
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
}
