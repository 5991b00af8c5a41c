/*
 * Routes marquee element event callbacks to optional per-event delegates held in this class's
 * fields. Each public method tests its own delegate field for null and, when it is set, invokes it
 * with the event object unchanged. Void methods simply return when no delegate is assigned. Bool
 * methods pass the delegate's result back to the caller, or return false when none is assigned.
 * The internal constructor zeroes the cookie field and clears every delegate, so a new instance
 * reacts to nothing until delegates are assigned. ClassInterface(None) stops COM interop from
 * generating a class interface for this type.
 */
using System.Runtime.InteropServices;

namespace MSHTML
{
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed partial class HTMLMarqueeElementEvents2_SinkHelper
    {
        /// <summary>
        /// Void dispatch pattern shared by every void method below: the event object is handed to
        /// the delegate as is, and nothing is returned. If no delegate has been assigned, the event
        /// is dropped without error.
        /// </summary>
        public void onbounce(IHTMLEventObj pEvtObj)
        {
            // The null test is what keeps an unsubscribed event from throwing a
            // NullReferenceException. Removing it would make every event without a handler fail.
            if (m_onbounceDelegate != null)
            {
                m_onbounceDelegate(pEvtObj);
                // Ends the method right after the single delegate call. A void handler has no
                // result to report, so the caller learns nothing about whether a delegate ran.
                return;
            }
        }
        public void onfinish(IHTMLEventObj pEvtObj)
        {
            if (m_onfinishDelegate != null)
            {
                m_onfinishDelegate(pEvtObj);
                return;
            }
        }
        public void onstart(IHTMLEventObj pEvtObj)
        {
            if (m_onstartDelegate != null)
            {
                m_onstartDelegate(pEvtObj);
                return;
            }
        }
        /// <summary>
        /// Among the drag events, only ondragleave and ondragend are void. ondragstart, ondrag,
        /// ondragenter, ondragover and ondrop all return a bool from their delegate.
        /// </summary>
        public void ondragleave(IHTMLEventObj pEvtObj)
        {
            if (m_ondragleaveDelegate != null)
            {
                m_ondragleaveDelegate(pEvtObj);
                return;
            }
        }
        /// <summary>
        /// Bool dispatch pattern shared by every bool method below: the delegate's answer is
        /// returned verbatim. For example, a delegate returning true makes ondrop return true, and
        /// an unassigned delegate makes it return false.
        /// </summary>
        public bool ondrop(IHTMLEventObj pEvtObj)
        {
            if (m_ondropDelegate != null)
            {
                return m_ondropDelegate(pEvtObj);
            }
            // The fixed false is what the caller sees whenever no delegate is set. Changing this
            // default changes the reported result for every unsubscribed drop, not just for
            // handled ones.
            return false;
        }
        /// <summary>
        /// The clipboard events come in before/after pairs, and both members of each pair return
        /// the delegate's bool. This differs from the activate pair, where only the "before" side
        /// returns a value.
        /// </summary>
        public bool onbeforecut(IHTMLEventObj pEvtObj)
        {
            if (m_onbeforecutDelegate != null)
            {
                return m_onbeforecutDelegate(pEvtObj);
            }
            return false;
        }
        public bool oncut(IHTMLEventObj pEvtObj)
        {
            if (m_oncutDelegate != null)
            {
                return m_oncutDelegate(pEvtObj);
            }
            return false;
        }
        public bool onbeforecopy(IHTMLEventObj pEvtObj)
        {
            if (m_onbeforecopyDelegate != null)
            {
                return m_onbeforecopyDelegate(pEvtObj);
            }
            return false;
        }
        public bool oncopy(IHTMLEventObj pEvtObj)
        {
            if (m_oncopyDelegate != null)
            {
                return m_oncopyDelegate(pEvtObj);
            }
            return false;
        }
        public bool onbeforepaste(IHTMLEventObj pEvtObj)
        {
            if (m_onbeforepasteDelegate != null)
            {
                return m_onbeforepasteDelegate(pEvtObj);
            }
            return false;
        }
        public bool onpaste(IHTMLEventObj pEvtObj)
        {
            if (m_onpasteDelegate != null)
            {
                return m_onpasteDelegate(pEvtObj);
            }
            return false;
        }
        /// <summary>
        /// Like the other bool methods, oncontextmenu returns false when no delegate is assigned,
        /// and never anything else in that case.
        /// </summary>
        public bool oncontextmenu(IHTMLEventObj pEvtObj)
        {
            if (m_oncontextmenuDelegate != null)
            {
                return m_oncontextmenuDelegate(pEvtObj);
            }
            return false;
        }
        /// <summary>
        /// The row and cell change events from here to onpage are all void. Their delegates cannot
        /// send a result back through this helper.
        /// </summary>
        public void onrowsdelete(IHTMLEventObj pEvtObj)
        {
            if (m_onrowsdeleteDelegate != null)
            {
                m_onrowsdeleteDelegate(pEvtObj);
                return;
            }
        }
        public void onrowsinserted(IHTMLEventObj pEvtObj)
        {
            if (m_onrowsinsertedDelegate != null)
            {
                m_onrowsinsertedDelegate(pEvtObj);
                return;
            }
        }
        public void oncellchange(IHTMLEventObj pEvtObj)
        {
            if (m_oncellchangeDelegate != null)
            {
                m_oncellchangeDelegate(pEvtObj);
                return;
            }
        }
        public void onreadystatechange(IHTMLEventObj pEvtObj)
        {
            if (m_onreadystatechangeDelegate != null)
            {
                m_onreadystatechangeDelegate(pEvtObj);
                return;
            }
        }
        public void onlayoutcomplete(IHTMLEventObj pEvtObj)
        {
            if (m_onlayoutcompleteDelegate != null)
            {
                m_onlayoutcompleteDelegate(pEvtObj);
                return;
            }
        }
        public void onpage(IHTMLEventObj pEvtObj)
        {
            if (m_onpageDelegate != null)
            {
                m_onpageDelegate(pEvtObj);
                return;
            }
        }
        public void onmouseenter(IHTMLEventObj pEvtObj)
        {
            if (m_onmouseenterDelegate != null)
            {
                m_onmouseenterDelegate(pEvtObj);
                return;
            }
        }
        public void onmouseleave(IHTMLEventObj pEvtObj)
        {
            if (m_onmouseleaveDelegate != null)
            {
                m_onmouseleaveDelegate(pEvtObj);
                return;
            }
        }
        /// <summary>
        /// onactivate and ondeactivate are void, while their "before" counterparts further down
        /// return the delegate's bool.
        /// </summary>
        public void onactivate(IHTMLEventObj pEvtObj)
        {
            if (m_onactivateDelegate != null)
            {
                m_onactivateDelegate(pEvtObj);
                return;
            }
        }
        public void ondeactivate(IHTMLEventObj pEvtObj)
        {
            if (m_ondeactivateDelegate != null)
            {
                m_ondeactivateDelegate(pEvtObj);
                return;
            }
        }
        /// <summary>
        /// Returns the delegate's bool unchanged, or false when unset. This matches
        /// onbeforeactivate directly below.
        /// </summary>
        public bool onbeforedeactivate(IHTMLEventObj pEvtObj)
        {
            if (m_onbeforedeactivateDelegate != null)
            {
                return m_onbeforedeactivateDelegate(pEvtObj);
            }
            return false;
        }
        public bool onbeforeactivate(IHTMLEventObj pEvtObj)
        {
            if (m_onbeforeactivateDelegate != null)
            {
                return m_onbeforeactivateDelegate(pEvtObj);
            }
            return false;
        }
        public void onfocusin(IHTMLEventObj pEvtObj)
        {
            if (m_onfocusinDelegate != null)
            {
                m_onfocusinDelegate(pEvtObj);
                return;
            }
        }
        public void onfocusout(IHTMLEventObj pEvtObj)
        {
            if (m_onfocusoutDelegate != null)
            {
                m_onfocusoutDelegate(pEvtObj);
                return;
            }
        }
        /// <summary>
        /// Of the move events, only onmovestart returns a value. onmove and onmoveend are void, so
        /// only the start of a move can report a result through this helper.
        /// </summary>
        public void onmove(IHTMLEventObj pEvtObj)
        {
            if (m_onmoveDelegate != null)
            {
                m_onmoveDelegate(pEvtObj);
                return;
            }
        }
        public bool oncontrolselect(IHTMLEventObj pEvtObj)
        {
            if (m_oncontrolselectDelegate != null)
            {
                return m_oncontrolselectDelegate(pEvtObj);
            }
            return false;
        }
        public bool onmovestart(IHTMLEventObj pEvtObj)
        {
            if (m_onmovestartDelegate != null)
            {
                return m_onmovestartDelegate(pEvtObj);
            }
            return false;
        }
        public void onmoveend(IHTMLEventObj pEvtObj)
        {
            if (m_onmoveendDelegate != null)
            {
                m_onmoveendDelegate(pEvtObj);
                return;
            }
        }
        /// <summary>
        /// Follows the same split as the move events. onresizestart returns the delegate's bool,
        /// while onresizeend and onresize are void.
        /// </summary>
        public bool onresizestart(IHTMLEventObj pEvtObj)
        {
            if (m_onresizestartDelegate != null)
            {
                return m_onresizestartDelegate(pEvtObj);
            }
            return false;
        }
        public void onresizeend(IHTMLEventObj pEvtObj)
        {
            if (m_onresizeendDelegate != null)
            {
                m_onresizeendDelegate(pEvtObj);
                return;
            }
        }
        /// <summary>
        /// Unlike the other mouse events except onclick and ondblclick, onmousewheel returns the
        /// delegate's bool, with false when nothing is assigned.
        /// </summary>
        public bool onmousewheel(IHTMLEventObj pEvtObj)
        {
            if (m_onmousewheelDelegate != null)
            {
                return m_onmousewheelDelegate(pEvtObj);
            }
            return false;
        }
        public void onchange(IHTMLEventObj pEvtObj)
        {
            if (m_onchangeDelegate != null)
            {
                m_onchangeDelegate(pEvtObj);
                return;
            }
        }
        public void onselect(IHTMLEventObj pEvtObj)
        {
            if (m_onselectDelegate != null)
            {
                m_onselectDelegate(pEvtObj);
                return;
            }
        }
        public bool onhelp(IHTMLEventObj pEvtObj)
        {
            if (m_onhelpDelegate != null)
            {
                return m_onhelpDelegate(pEvtObj);
            }
            return false;
        }
        /// <summary>
        /// onclick and ondblclick return the delegate's bool. The press and release methods
        /// onmousedown and onmouseup further down are void.
        /// </summary>
        public bool onclick(IHTMLEventObj pEvtObj)
        {
            if (m_onclickDelegate != null)
            {
                return m_onclickDelegate(pEvtObj);
            }
            return false;
        }
        public bool ondblclick(IHTMLEventObj pEvtObj)
        {
            if (m_ondblclickDelegate != null)
            {
                return m_ondblclickDelegate(pEvtObj);
            }
            return false;
        }
        /// <summary>
        /// onkeypress is the only key event here that returns the delegate's bool. onkeydown and
        /// onkeyup are void.
        /// </summary>
        public bool onkeypress(IHTMLEventObj pEvtObj)
        {
            if (m_onkeypressDelegate != null)
            {
                return m_onkeypressDelegate(pEvtObj);
            }
            return false;
        }
        public void onkeydown(IHTMLEventObj pEvtObj)
        {
            if (m_onkeydownDelegate != null)
            {
                m_onkeydownDelegate(pEvtObj);
                return;
            }
        }
        public void onkeyup(IHTMLEventObj pEvtObj)
        {
            if (m_onkeyupDelegate != null)
            {
                m_onkeyupDelegate(pEvtObj);
                return;
            }
        }
        public void onmouseout(IHTMLEventObj pEvtObj)
        {
            if (m_onmouseoutDelegate != null)
            {
                m_onmouseoutDelegate(pEvtObj);
                return;
            }
        }
        public void onmouseover(IHTMLEventObj pEvtObj)
        {
            if (m_onmouseoverDelegate != null)
            {
                m_onmouseoverDelegate(pEvtObj);
                return;
            }
        }
        public void onmousemove(IHTMLEventObj pEvtObj)
        {
            if (m_onmousemoveDelegate != null)
            {
                m_onmousemoveDelegate(pEvtObj);
                return;
            }
        }
        public void onmousedown(IHTMLEventObj pEvtObj)
        {
            if (m_onmousedownDelegate != null)
            {
                m_onmousedownDelegate(pEvtObj);
                return;
            }
        }
        public void onmouseup(IHTMLEventObj pEvtObj)
        {
            if (m_onmouseupDelegate != null)
            {
                m_onmouseupDelegate(pEvtObj);
                return;
            }
        }
        /// <summary>
        /// Returns the delegate's bool, or false when unset. onselect, which fires for the same
        /// element, is void.
        /// </summary>
        public bool onselectstart(IHTMLEventObj pEvtObj)
        {
            if (m_onselectstartDelegate != null)
            {
                return m_onselectstartDelegate(pEvtObj);
            }
            return false;
        }
        public void onfilterchange(IHTMLEventObj pEvtObj)
        {
            if (m_onfilterchangeDelegate != null)
            {
                m_onfilterchangeDelegate(pEvtObj);
                return;
            }
        }
        public bool ondragstart(IHTMLEventObj pEvtObj)
        {
            if (m_ondragstartDelegate != null)
            {
                return m_ondragstartDelegate(pEvtObj);
            }
            return false;
        }
        /// <summary>
        /// The data update events split three ways. onbeforeupdate and onerrorupdate return the
        /// delegate's bool, while onafterupdate is void.
        /// </summary>
        public bool onbeforeupdate(IHTMLEventObj pEvtObj)
        {
            if (m_onbeforeupdateDelegate != null)
            {
                return m_onbeforeupdateDelegate(pEvtObj);
            }
            return false;
        }
        public void onafterupdate(IHTMLEventObj pEvtObj)
        {
            if (m_onafterupdateDelegate != null)
            {
                m_onafterupdateDelegate(pEvtObj);
                return;
            }
        }
        public bool onerrorupdate(IHTMLEventObj pEvtObj)
        {
            if (m_onerrorupdateDelegate != null)
            {
                return m_onerrorupdateDelegate(pEvtObj);
            }
            return false;
        }
        /// <summary>
        /// onrowexit returns the delegate's bool, but onrowenter just below is void. A delegate for
        /// entering a row cannot send a value back.
        /// </summary>
        public bool onrowexit(IHTMLEventObj pEvtObj)
        {
            if (m_onrowexitDelegate != null)
            {
                return m_onrowexitDelegate(pEvtObj);
            }
            return false;
        }
        public void onrowenter(IHTMLEventObj pEvtObj)
        {
            if (m_onrowenterDelegate != null)
            {
                m_onrowenterDelegate(pEvtObj);
                return;
            }
        }
        /// <summary>
        /// The dataset events from here through onresize are all void. When no delegate is
        /// assigned, each of them ends without doing anything.
        /// </summary>
        public void ondatasetchanged(IHTMLEventObj pEvtObj)
        {
            if (m_ondatasetchangedDelegate != null)
            {
                m_ondatasetchangedDelegate(pEvtObj);
                return;
            }
        }
        public void ondataavailable(IHTMLEventObj pEvtObj)
        {
            if (m_ondataavailableDelegate != null)
            {
                m_ondataavailableDelegate(pEvtObj);
                return;
            }
        }
        public void ondatasetcomplete(IHTMLEventObj pEvtObj)
        {
            if (m_ondatasetcompleteDelegate != null)
            {
                m_ondatasetcompleteDelegate(pEvtObj);
                return;
            }
        }
        public void onlosecapture(IHTMLEventObj pEvtObj)
        {
            if (m_onlosecaptureDelegate != null)
            {
                m_onlosecaptureDelegate(pEvtObj);
                return;
            }
        }
        public void onpropertychange(IHTMLEventObj pEvtObj)
        {
            if (m_onpropertychangeDelegate != null)
            {
                m_onpropertychangeDelegate(pEvtObj);
                return;
            }
        }
        public void onscroll(IHTMLEventObj pEvtObj)
        {
            if (m_onscrollDelegate != null)
            {
                m_onscrollDelegate(pEvtObj);
                return;
            }
        }
        public void onfocus(IHTMLEventObj pEvtObj)
        {
            if (m_onfocusDelegate != null)
            {
                m_onfocusDelegate(pEvtObj);
                return;
            }
        }
        public void onblur(IHTMLEventObj pEvtObj)
        {
            if (m_onblurDelegate != null)
            {
                m_onblurDelegate(pEvtObj);
                return;
            }
        }
        public void onresize(IHTMLEventObj pEvtObj)
        {
            if (m_onresizeDelegate != null)
            {
                m_onresizeDelegate(pEvtObj);
                return;
            }
        }
        /// <summary>
        /// Returns the delegate's bool for each drag step, or false when no delegate has been
        /// assigned.
        /// </summary>
        public bool ondrag(IHTMLEventObj pEvtObj)
        {
            if (m_ondragDelegate != null)
            {
                return m_ondragDelegate(pEvtObj);
            }
            return false;
        }
        public void ondragend(IHTMLEventObj pEvtObj)
        {
            if (m_ondragendDelegate != null)
            {
                m_ondragendDelegate(pEvtObj);
                return;
            }
        }
        public bool ondragenter(IHTMLEventObj pEvtObj)
        {
            if (m_ondragenterDelegate != null)
            {
                return m_ondragenterDelegate(pEvtObj);
            }
            return false;
        }
        /// <summary>
        /// Last dispatch method. Like the other bool methods, it reports false whenever its
        /// delegate field is null.
        /// </summary>
        public bool ondragover(IHTMLEventObj pEvtObj)
        {
            if (m_ondragoverDelegate != null)
            {
                return m_ondragoverDelegate(pEvtObj);
            }
            return false;
        }
        /// <summary>
        /// Internal, so only code in the same assembly can create a helper. It puts the instance
        /// into the "nothing subscribed" state: every bool method returns false and every void
        /// method does nothing until a delegate field is assigned.
        /// </summary>
        internal HTMLMarqueeElementEvents2_SinkHelper()
        {
            // The cookie starts at zero on every new instance.
            m_dwCookie = 0;
            // These assignments set the same null that C# already gives reference fields by
            // default. They make it explicit that no event is wired at construction.
            m_onbounceDelegate = null;
            m_onfinishDelegate = null;
            m_onstartDelegate = null;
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
            // The reset list ends with the last drag event. Any new event added to this class
            // should get a matching dispatch method and a matching reset line here, so it starts
            // unsubscribed like the rest.
            m_ondragoverDelegate = null;
        }
    }
}
