/*
 * Receives HTML text-container events through the MSHTML.HTMLTextContainerEvents2 interface and
 * passes each one on to a delegate field that matches that event. Each handler checks its own
 * field. When the field holds a delegate, the handler calls it with the same IHTMLEventObj it was
 * given. When the field is null, the event is dropped. Handlers declared void ignore any outcome,
 * while handlers declared bool hand the delegate's result back to the caller and report false when
 * no delegate is set. The delegate fields and m_dwCookie are the shared state, and the internal
 * constructor clears them all, so a new instance forwards nothing until code in the same assembly
 * assigns delegates.
 */
namespace MSHTML;

[System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
public sealed partial class HTMLTextContainerEvents2_SinkHelper : MSHTML.HTMLTextContainerEvents2
{
    /// <summary>
    /// Void events return nothing to the caller, so calling the delegate is the only effect. The
    /// null test turns an unassigned event into a no-op instead of a NullReferenceException.
    /// </summary>
    public void ondragleave(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_ondragleaveDelegate != null)
        {
            m_ondragleaveDelegate(pEvtObj);
        }
    }

    /// <summary>
    /// The &amp;&amp; short-circuits, so the delegate is never invoked when the field is null, and
    /// the result is then false. With a delegate that returns true, ondrop returns true, so the
    /// caller sees exactly the delegate's answer.
    /// </summary>
    public bool ondrop(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_ondropDelegate != null && m_ondropDelegate(pEvtObj);
    }

    /// <summary>
    /// Uses the same bool pattern as ondrop. Because false is also the answer when no handler is
    /// attached, a caller cannot tell an empty field from a handler that returned false.
    /// </summary>
    public bool onbeforecut(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onbeforecutDelegate != null && m_onbeforecutDelegate(pEvtObj);
    }

    public bool oncut(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_oncutDelegate != null && m_oncutDelegate(pEvtObj);
    }

    /// <summary>
    /// The before-copy, before-cut and before-paste checks each have a separate field from the
    /// copy, cut or paste event that follows. Setting one of the pair leaves the other unhandled.
    /// </summary>
    public bool onbeforecopy(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onbeforecopyDelegate != null && m_onbeforecopyDelegate(pEvtObj);
    }

    public bool oncopy(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_oncopyDelegate != null && m_oncopyDelegate(pEvtObj);
    }

    public bool onbeforepaste(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onbeforepasteDelegate != null && m_onbeforepasteDelegate(pEvtObj);
    }

    public bool onpaste(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onpasteDelegate != null && m_onpasteDelegate(pEvtObj);
    }

    /// <summary>
    /// Each bool handler, including this one, returns exactly what its delegate returned, without
    /// changing it. Nothing in this class adds a default answer other than false.
    /// </summary>
    public bool oncontextmenu(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_oncontextmenuDelegate != null && m_oncontextmenuDelegate(pEvtObj);
    }

    /// <summary>
    /// The row and cell events below are void, so a delegate assigned here cannot report a result
    /// back through this interface.
    /// </summary>
    public void onrowsdelete(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onrowsdeleteDelegate != null)
        {
            m_onrowsdeleteDelegate(pEvtObj);
        }
    }

    public void onrowsinserted(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onrowsinsertedDelegate != null)
        {
            m_onrowsinsertedDelegate(pEvtObj);
        }
    }

    public void oncellchange(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_oncellchangeDelegate != null)
        {
            m_oncellchangeDelegate(pEvtObj);
        }
    }

    /// <summary>
    /// The null check is made on each call, not once at setup, so a delegate assigned or cleared
    /// later takes effect on the next event.
    /// </summary>
    public void onreadystatechange(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onreadystatechangeDelegate != null)
        {
            m_onreadystatechangeDelegate(pEvtObj);
        }
    }

    public void onlayoutcomplete(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onlayoutcompleteDelegate != null)
        {
            m_onlayoutcompleteDelegate(pEvtObj);
        }
    }

    public void onpage(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onpageDelegate != null)
        {
            m_onpageDelegate(pEvtObj);
        }
    }

    public void onmouseenter(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onmouseenterDelegate != null)
        {
            m_onmouseenterDelegate(pEvtObj);
        }
    }

    public void onmouseleave(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onmouseleaveDelegate != null)
        {
            m_onmouseleaveDelegate(pEvtObj);
        }
    }

    /// <summary>
    /// onactivate and ondeactivate are void, while their onbefore counterparts further down return
    /// bool. Only the onbefore forms carry a delegate's answer back.
    /// </summary>
    public void onactivate(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onactivateDelegate != null)
        {
            m_onactivateDelegate(pEvtObj);
        }
    }

    public void ondeactivate(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_ondeactivateDelegate != null)
        {
            m_ondeactivateDelegate(pEvtObj);
        }
    }

    /// <summary>
    /// Returns false when m_onbeforedeactivateDelegate is null; otherwise returns whatever that
    /// delegate returns for pEvtObj.
    /// </summary>
    public bool onbeforedeactivate(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onbeforedeactivateDelegate != null && m_onbeforedeactivateDelegate(pEvtObj);
    }

    public bool onbeforeactivate(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onbeforeactivateDelegate != null && m_onbeforeactivateDelegate(pEvtObj);
    }

    public void onfocusin(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onfocusinDelegate != null)
        {
            m_onfocusinDelegate(pEvtObj);
        }
    }

    public void onfocusout(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onfocusoutDelegate != null)
        {
            m_onfocusoutDelegate(pEvtObj);
        }
    }

    public void onmove(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onmoveDelegate != null)
        {
            m_onmoveDelegate(pEvtObj);
        }
    }

    /// <summary>
    /// oncontrolselect, onmovestart and onresizestart return bool, while onmove, onmoveend and
    /// onresizeend are void. Only the start-type events pass a result back.
    /// </summary>
    public bool oncontrolselect(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_oncontrolselectDelegate != null && m_oncontrolselectDelegate(pEvtObj);
    }

    public bool onmovestart(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onmovestartDelegate != null && m_onmovestartDelegate(pEvtObj);
    }

    public void onmoveend(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onmoveendDelegate != null)
        {
            m_onmoveendDelegate(pEvtObj);
        }
    }

    public bool onresizestart(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onresizestartDelegate != null && m_onresizestartDelegate(pEvtObj);
    }

    public void onresizeend(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onresizeendDelegate != null)
        {
            m_onresizeendDelegate(pEvtObj);
        }
    }

    /// <summary>
    /// This is the only mouse event here with a bool result besides click, double-click and
    /// selectstart; the movement and button events further down are void.
    /// </summary>
    public bool onmousewheel(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onmousewheelDelegate != null && m_onmousewheelDelegate(pEvtObj);
    }

    public void onchange(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onchangeDelegate != null)
        {
            m_onchangeDelegate(pEvtObj);
        }
    }

    public void onselect(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onselectDelegate != null)
        {
            m_onselectDelegate(pEvtObj);
        }
    }

    public bool onhelp(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onhelpDelegate != null && m_onhelpDelegate(pEvtObj);
    }

    /// <summary>
    /// Example: with m_onclickDelegate unset, onclick returns false without any call; with a
    /// delegate that returns false, it also returns false, after running that delegate.
    /// </summary>
    public bool onclick(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onclickDelegate != null && m_onclickDelegate(pEvtObj);
    }

    public bool ondblclick(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_ondblclickDelegate != null && m_ondblclickDelegate(pEvtObj);
    }

    /// <summary>
    /// onkeypress returns the delegate's bool, while onkeydown and onkeyup just below are void and
    /// discard nothing because their delegates give nothing back.
    /// </summary>
    public bool onkeypress(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onkeypressDelegate != null && m_onkeypressDelegate(pEvtObj);
    }

    public void onkeydown(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onkeydownDelegate != null)
        {
            m_onkeydownDelegate(pEvtObj);
        }
    }

    public void onkeyup(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onkeyupDelegate != null)
        {
            m_onkeyupDelegate(pEvtObj);
        }
    }

    public void onmouseout(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onmouseoutDelegate != null)
        {
            m_onmouseoutDelegate(pEvtObj);
        }
    }

    public void onmouseover(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onmouseoverDelegate != null)
        {
            m_onmouseoverDelegate(pEvtObj);
        }
    }

    public void onmousemove(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onmousemoveDelegate != null)
        {
            m_onmousemoveDelegate(pEvtObj);
        }
    }

    public void onmousedown(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onmousedownDelegate != null)
        {
            m_onmousedownDelegate(pEvtObj);
        }
    }

    public void onmouseup(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onmouseupDelegate != null)
        {
            m_onmouseupDelegate(pEvtObj);
        }
    }

    /// <summary>
    /// Uses the same short-circuit bool pattern; with no handler the answer is false.
    /// </summary>
    public bool onselectstart(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onselectstartDelegate != null && m_onselectstartDelegate(pEvtObj);
    }

    public void onfilterchange(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onfilterchangeDelegate != null)
        {
            m_onfilterchangeDelegate(pEvtObj);
        }
    }

    public bool ondragstart(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_ondragstartDelegate != null && m_ondragstartDelegate(pEvtObj);
    }

    /// <summary>
    /// onbeforeupdate and onerrorupdate return the delegate's bool. onafterupdate between them is
    /// void, so a result can be returned only before the update or on error.
    /// </summary>
    public bool onbeforeupdate(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onbeforeupdateDelegate != null && m_onbeforeupdateDelegate(pEvtObj);
    }

    public void onafterupdate(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onafterupdateDelegate != null)
        {
            m_onafterupdateDelegate(pEvtObj);
        }
    }

    public bool onerrorupdate(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onerrorupdateDelegate != null && m_onerrorupdateDelegate(pEvtObj);
    }

    /// <summary>
    /// onrowexit returns bool, while onrowenter and the dataset events that follow are void.
    /// </summary>
    public bool onrowexit(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_onrowexitDelegate != null && m_onrowexitDelegate(pEvtObj);
    }

    public void onrowenter(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onrowenterDelegate != null)
        {
            m_onrowenterDelegate(pEvtObj);
        }
    }

    public void ondatasetchanged(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_ondatasetchangedDelegate != null)
        {
            m_ondatasetchangedDelegate(pEvtObj);
        }
    }

    public void ondataavailable(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_ondataavailableDelegate != null)
        {
            m_ondataavailableDelegate(pEvtObj);
        }
    }

    public void ondatasetcomplete(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_ondatasetcompleteDelegate != null)
        {
            m_ondatasetcompleteDelegate(pEvtObj);
        }
    }

    public void onlosecapture(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onlosecaptureDelegate != null)
        {
            m_onlosecaptureDelegate(pEvtObj);
        }
    }

    /// <summary>
    /// Each handler reads only its own field, so assigning this delegate has no effect on how any
    /// other event is handled.
    /// </summary>
    public void onpropertychange(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onpropertychangeDelegate != null)
        {
            m_onpropertychangeDelegate(pEvtObj);
        }
    }

    public void onscroll(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onscrollDelegate != null)
        {
            m_onscrollDelegate(pEvtObj);
        }
    }

    public void onfocus(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onfocusDelegate != null)
        {
            m_onfocusDelegate(pEvtObj);
        }
    }

    public void onblur(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onblurDelegate != null)
        {
            m_onblurDelegate(pEvtObj);
        }
    }

    public void onresize(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_onresizeDelegate != null)
        {
            m_onresizeDelegate(pEvtObj);
        }
    }

    /// <summary>
    /// ondrag, ondragenter and ondragover return bool, while ondragend and the ondragleave handler
    /// at the top are void. ondragstart and ondrop also return bool.
    /// </summary>
    public bool ondrag(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_ondragDelegate != null && m_ondragDelegate(pEvtObj);
    }

    public void ondragend(MSHTML.IHTMLEventObj pEvtObj)
    {
        if (m_ondragendDelegate != null)
        {
            m_ondragendDelegate(pEvtObj);
        }
    }

    public bool ondragenter(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_ondragenterDelegate != null && m_ondragenterDelegate(pEvtObj);
    }

    public bool ondragover(MSHTML.IHTMLEventObj pEvtObj)
    {
        return m_ondragoverDelegate != null && m_ondragoverDelegate(pEvtObj);
    }

    /// <summary>
    /// Internal, so only code in the same assembly can create a sink. Every field is set
    /// explicitly, so each handler starts in its no-op or return-false state.
    /// </summary>
    internal HTMLTextContainerEvents2_SinkHelper()
    {
        // m_dwCookie starts at zero, and nothing in this class reads it or sets it to any other
        // value.
        m_dwCookie = 0;
        // Each delegate below starts as null. Until a field is assigned, its void handler does
        // nothing and its bool handler returns false.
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
