/*
 * Forwards each call on the HTMLInputImageEvents interface to a matching delegate field, so
 * managed code can react to that interface's events by setting a delegate instead of implementing
 * every member. The constructor starts every delegate field as null and the cookie at zero, so a
 * fresh instance runs no handler code at all. Every method has one shape: it reads its own field,
 * invokes it only when it is non-null, and otherwise does nothing. Methods returning bool pass
 * back the delegate's result when one is set and true when none is. ClassInterface(None) stops COM
 * interop from generating a class interface, leaving only the implemented interface exposed, and
 * FHidden marks the type hidden in its type library.
 */
namespace MSHTML
{
    using System.Runtime.InteropServices;
    using Microsoft.Win32;
    
    
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed partial class HTMLInputImageEvents_SinkHelper : HTMLInputImageEvents
    {        
        /// <summary>
        /// Internal, so only code in this assembly can create the helper. Each assignment below
        /// restates the default value C# already gives fields, which leaves the instance with no
        /// handlers until a delegate field is set.
        /// </summary>
        internal HTMLInputImageEvents_SinkHelper()
        {
            // The cookie starts at zero. None of the methods shown here reads or changes it, so
            // its value does not affect how any event is forwarded.
            m_dwCookie = 0;
            // Each event gets its own field from here on, and every one starts null. A null field
            // makes its method take the no-handler path: void methods return at once and bool
            // methods return true.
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
            m_onbeforeeditfocusDelegate = null;
            m_onlayoutcompleteDelegate = null;
            m_onpageDelegate = null;
            m_onbeforedeactivateDelegate = null;
            m_onbeforeactivateDelegate = null;
            m_onmoveDelegate = null;
            m_oncontrolselectDelegate = null;
            m_onmovestartDelegate = null;
            m_onmoveendDelegate = null;
            m_onresizestartDelegate = null;
            m_onresizeendDelegate = null;
            m_onmouseenterDelegate = null;
            m_onmouseleaveDelegate = null;
            m_onmousewheelDelegate = null;
            m_onactivateDelegate = null;
            m_ondeactivateDelegate = null;
            m_onfocusinDelegate = null;
            m_onfocusoutDelegate = null;
            m_onloadDelegate = null;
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
        /// For void events the delegate's own work is the only effect. There is no result to
        /// return, so when the field is null the call completes with nothing done.
        /// </summary>
        public void onerror()
        {
            // Invoking a null delegate would throw NullReferenceException back to the caller, so
            // this test is what lets an event arrive with no handler set.
            if (m_onerrorDelegate != null)
            {
                m_onerrorDelegate();
            }
        }
        
        public void onabort()
        {
            if (m_onabortDelegate != null)
            {
                m_onabortDelegate();
            }
        }
        
        public void ondragleave()
        {
            if (m_ondragleaveDelegate != null)
            {
                m_ondragleaveDelegate();
            }
        }
        
        /// <summary>
        /// Bool events differ from the void ones in two ways: the delegate's result becomes the
        /// method's result, and an unset delegate is reported as true rather than ignored.
        /// </summary>
        public bool ondrop()
        {
            if (m_ondropDelegate != null)
            {
                // If several handlers have been combined into this delegate, all of them run in
                // order but only the last one's return value comes back; for example, handlers
                // returning false then true make ondrop return true.
                return m_ondropDelegate();
            }
            // Reached only when no delegate is set, so a caller with no handler always sees true;
            // with a single handler returning false, the same call returns false.
            return true;
        }
        
        /// <summary>
        /// onbeforecut and oncut read separate fields, so a handler set for one never runs for the
        /// other; each needs its own delegate.
        /// </summary>
        public bool onbeforecut()
        {
            if (m_onbeforecutDelegate != null)
            {
                return m_onbeforecutDelegate();
            }
            return true;
        }
        
        public bool oncut()
        {
            if (m_oncutDelegate != null)
            {
                return m_oncutDelegate();
            }
            return true;
        }
        
        public bool onbeforecopy()
        {
            if (m_onbeforecopyDelegate != null)
            {
                return m_onbeforecopyDelegate();
            }
            return true;
        }
        
        public bool oncopy()
        {
            if (m_oncopyDelegate != null)
            {
                return m_oncopyDelegate();
            }
            return true;
        }
        
        public bool onbeforepaste()
        {
            if (m_onbeforepasteDelegate != null)
            {
                return m_onbeforepasteDelegate();
            }
            return true;
        }
        
        public bool onpaste()
        {
            if (m_onpasteDelegate != null)
            {
                return m_onpasteDelegate();
            }
            return true;
        }
        
        public bool oncontextmenu()
        {
            if (m_oncontextmenuDelegate != null)
            {
                return m_oncontextmenuDelegate();
            }
            return true;
        }
        
        /// <summary>
        /// One of the void row events: like every void method here, it reads just its own field and
        /// reports nothing back even when a handler runs.
        /// </summary>
        public void onrowsdelete()
        {
            if (m_onrowsdeleteDelegate != null)
            {
                m_onrowsdeleteDelegate();
            }
        }
        
        public void onrowsinserted()
        {
            if (m_onrowsinsertedDelegate != null)
            {
                m_onrowsinsertedDelegate();
            }
        }
        
        public void oncellchange()
        {
            if (m_oncellchangeDelegate != null)
            {
                m_oncellchangeDelegate();
            }
        }
        
        /// <summary>
        /// Runs the ready-state handler if one is set. The method takes no arguments, so any state
        /// the handler needs must be reached by the handler itself.
        /// </summary>
        public void onreadystatechange()
        {
            if (m_onreadystatechangeDelegate != null)
            {
                m_onreadystatechangeDelegate();
            }
        }
        
        public void onbeforeeditfocus()
        {
            if (m_onbeforeeditfocusDelegate != null)
            {
                m_onbeforeeditfocusDelegate();
            }
        }
        
        public void onlayoutcomplete()
        {
            if (m_onlayoutcompleteDelegate != null)
            {
                m_onlayoutcompleteDelegate();
            }
        }
        
        public void onpage()
        {
            if (m_onpageDelegate != null)
            {
                m_onpageDelegate();
            }
        }
        
        /// <summary>
        /// onbeforedeactivate returns a bool while ondeactivate further down is void, so only the
        /// before-event lets a handler's result reach the caller.
        /// </summary>
        public bool onbeforedeactivate()
        {
            if (m_onbeforedeactivateDelegate != null)
            {
                return m_onbeforedeactivateDelegate();
            }
            return true;
        }
        
        public bool onbeforeactivate()
        {
            if (m_onbeforeactivateDelegate != null)
            {
                return m_onbeforeactivateDelegate();
            }
            return true;
        }
        
        public void onmove()
        {
            if (m_onmoveDelegate != null)
            {
                m_onmoveDelegate();
            }
        }
        
        /// <summary>
        /// Control selection follows the bool pattern. The field is read anew on each call, so
        /// replacing the delegate between calls changes which handler the next call runs.
        /// </summary>
        public bool oncontrolselect()
        {
            if (m_oncontrolselectDelegate != null)
            {
                return m_oncontrolselectDelegate();
            }
            return true;
        }
        
        /// <summary>
        /// onmovestart passes back a result but onmoveend does not; onresizestart and onresizeend
        /// below follow the same split.
        /// </summary>
        public bool onmovestart()
        {
            if (m_onmovestartDelegate != null)
            {
                return m_onmovestartDelegate();
            }
            return true;
        }
        
        public void onmoveend()
        {
            if (m_onmoveendDelegate != null)
            {
                m_onmoveendDelegate();
            }
        }
        
        public bool onresizestart()
        {
            if (m_onresizestartDelegate != null)
            {
                return m_onresizestartDelegate();
            }
            return true;
        }
        
        public void onresizeend()
        {
            if (m_onresizeendDelegate != null)
            {
                m_onresizeendDelegate();
            }
        }
        
        public void onmouseenter()
        {
            if (m_onmouseenterDelegate != null)
            {
                m_onmouseenterDelegate();
            }
        }
        
        public void onmouseleave()
        {
            if (m_onmouseleaveDelegate != null)
            {
                m_onmouseleaveDelegate();
            }
        }
        
        /// <summary>
        /// onmousewheel is bool, unlike the mouse enter, leave, move, over and out events here, so
        /// a null field yields true while a set handler's value is returned as is.
        /// </summary>
        public bool onmousewheel()
        {
            if (m_onmousewheelDelegate != null)
            {
                return m_onmousewheelDelegate();
            }
            return true;
        }
        
        public void onactivate()
        {
            if (m_onactivateDelegate != null)
            {
                m_onactivateDelegate();
            }
        }
        
        public void ondeactivate()
        {
            if (m_ondeactivateDelegate != null)
            {
                m_ondeactivateDelegate();
            }
        }
        
        public void onfocusin()
        {
            if (m_onfocusinDelegate != null)
            {
                m_onfocusinDelegate();
            }
        }
        
        public void onfocusout()
        {
            if (m_onfocusoutDelegate != null)
            {
                m_onfocusoutDelegate();
            }
        }
        
        /// <summary>
        /// onload is void, so a load handler cannot send a result back through this method.
        /// </summary>
        public void onload()
        {
            if (m_onloadDelegate != null)
            {
                m_onloadDelegate();
            }
        }
        
        public bool onhelp()
        {
            if (m_onhelpDelegate != null)
            {
                return m_onhelpDelegate();
            }
            return true;
        }
        
        /// <summary>
        /// Any exception thrown by the click handler is not caught here and leaves this method in
        /// place of a return value.
        /// </summary>
        public bool onclick()
        {
            if (m_onclickDelegate != null)
            {
                return m_onclickDelegate();
            }
            return true;
        }
        
        public bool ondblclick()
        {
            if (m_ondblclickDelegate != null)
            {
                return m_ondblclickDelegate();
            }
            return true;
        }
        
        public bool onkeypress()
        {
            if (m_onkeypressDelegate != null)
            {
                return m_onkeypressDelegate();
            }
            return true;
        }
        
        /// <summary>
        /// onkeypress above returns the handler's bool, but onkeydown and onkeyup are void, so no
        /// result from their handlers reaches the caller.
        /// </summary>
        public void onkeydown()
        {
            if (m_onkeydownDelegate != null)
            {
                m_onkeydownDelegate();
            }
        }
        
        public void onkeyup()
        {
            if (m_onkeyupDelegate != null)
            {
                m_onkeyupDelegate();
            }
        }
        
        public void onmouseout()
        {
            if (m_onmouseoutDelegate != null)
            {
                m_onmouseoutDelegate();
            }
        }
        
        public void onmouseover()
        {
            if (m_onmouseoverDelegate != null)
            {
                m_onmouseoverDelegate();
            }
        }
        
        public void onmousemove()
        {
            if (m_onmousemoveDelegate != null)
            {
                m_onmousemoveDelegate();
            }
        }
        
        public void onmousedown()
        {
            if (m_onmousedownDelegate != null)
            {
                m_onmousedownDelegate();
            }
        }
        
        public void onmouseup()
        {
            if (m_onmouseupDelegate != null)
            {
                m_onmouseupDelegate();
            }
        }
        
        /// <summary>
        /// Returns the selection handler's value when one is set; with no handler it returns the
        /// default true, matching every other bool event.
        /// </summary>
        public bool onselectstart()
        {
            if (m_onselectstartDelegate != null)
            {
                return m_onselectstartDelegate();
            }
            return true;
        }
        
        public void onfilterchange()
        {
            if (m_onfilterchangeDelegate != null)
            {
                m_onfilterchangeDelegate();
            }
        }
        
        public bool ondragstart()
        {
            if (m_ondragstartDelegate != null)
            {
                return m_ondragstartDelegate();
            }
            return true;
        }
        
        public bool onbeforeupdate()
        {
            if (m_onbeforeupdateDelegate != null)
            {
                return m_onbeforeupdateDelegate();
            }
            return true;
        }
        
        public void onafterupdate()
        {
            if (m_onafterupdateDelegate != null)
            {
                m_onafterupdateDelegate();
            }
        }
        
        /// <summary>
        /// onerrorupdate returns a bool while onafterupdate just above is void. onbeforeupdate and
        /// onrowexit are bool as well, while onrowenter and the dataset events that follow are
        /// void.
        /// </summary>
        public bool onerrorupdate()
        {
            if (m_onerrorupdateDelegate != null)
            {
                return m_onerrorupdateDelegate();
            }
            return true;
        }
        
        public bool onrowexit()
        {
            if (m_onrowexitDelegate != null)
            {
                return m_onrowexitDelegate();
            }
            return true;
        }
        
        public void onrowenter()
        {
            if (m_onrowenterDelegate != null)
            {
                m_onrowenterDelegate();
            }
        }
        
        /// <summary>
        /// The dataset events each have their own field, so a handler for a change does not also
        /// run on availability or completion unless the same delegate is set on each field.
        /// </summary>
        public void ondatasetchanged()
        {
            if (m_ondatasetchangedDelegate != null)
            {
                m_ondatasetchangedDelegate();
            }
        }
        
        public void ondataavailable()
        {
            if (m_ondataavailableDelegate != null)
            {
                m_ondataavailableDelegate();
            }
        }
        
        public void ondatasetcomplete()
        {
            if (m_ondatasetcompleteDelegate != null)
            {
                m_ondatasetcompleteDelegate();
            }
        }
        
        public void onlosecapture()
        {
            if (m_onlosecaptureDelegate != null)
            {
                m_onlosecaptureDelegate();
            }
        }
        
        /// <summary>
        /// Property changes go to their own field. The method takes no parameters, so it passes the
        /// handler no details of which property changed.
        /// </summary>
        public void onpropertychange()
        {
            if (m_onpropertychangeDelegate != null)
            {
                m_onpropertychangeDelegate();
            }
        }
        
        public void onscroll()
        {
            if (m_onscrollDelegate != null)
            {
                m_onscrollDelegate();
            }
        }
        
        public void onfocus()
        {
            if (m_onfocusDelegate != null)
            {
                m_onfocusDelegate();
            }
        }
        
        public void onblur()
        {
            if (m_onblurDelegate != null)
            {
                m_onblurDelegate();
            }
        }
        
        public void onresize()
        {
            if (m_onresizeDelegate != null)
            {
                m_onresizeDelegate();
            }
        }
        
        /// <summary>
        /// ondrag, ondragenter and ondragover are bool while ondragend and ondragleave are void;
        /// the drop handler above is bool as well.
        /// </summary>
        public bool ondrag()
        {
            if (m_ondragDelegate != null)
            {
                return m_ondragDelegate();
            }
            return true;
        }
        
        public void ondragend()
        {
            if (m_ondragendDelegate != null)
            {
                m_ondragendDelegate();
            }
        }
        
        public bool ondragenter()
        {
            if (m_ondragenterDelegate != null)
            {
                return m_ondragenterDelegate();
            }
            return true;
        }
        
        /// <summary>
        /// Last bool event: returns the drag-over handler's result, or true when that field is
        /// still null as the constructor left it.
        /// </summary>
        public bool ondragover()
        {
            if (m_ondragoverDelegate != null)
            {
                return m_ondragoverDelegate();
            }
            return true;
        }
    }
}
