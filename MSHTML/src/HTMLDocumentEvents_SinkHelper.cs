/*
 * Relays document events to optional handlers: each public method is named for one event, reads
 * its matching delegate field and calls that delegate when one is assigned. Methods that return
 * void do nothing when the field is null. Methods that return bool pass back the handler's result,
 * or false when no handler is set. The internal constructor starts with m_dwCookie at 0 and with
 * every delegate field these methods read set to null, so no event reaches other code until a
 * field is assigned. The attributes stop COM from generating a class interface and mark the type
 * as hidden in a type library.
 */
using System.Runtime.InteropServices;

namespace MSHTML
{
	[
	System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None), 
	System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)
	]
	public sealed partial class HTMLDocumentEvents_SinkHelper
	{
		#region Methods

        /// <summary>
        /// The void methods follow this pattern: with no delegate assigned the call does nothing.
        /// Any exception thrown by an assigned handler passes out of this method to whoever raised
        /// the event.
        /// </summary>
        public void onfocusin(){if(m_onfocusinDelegate != null) m_onfocusinDelegate(); return;}
        public void onfocusout(){if(m_onfocusoutDelegate != null) m_onfocusoutDelegate(); return;}
        public void onactivate(){if(m_onactivateDelegate != null) m_onactivateDelegate(); return;}
        public void ondeactivate(){if(m_ondeactivateDelegate != null) m_ondeactivateDelegate(); return;}
        /// <summary>
        /// The bool methods follow this pattern: the handler's return value is passed straight
        /// back, and with no handler the result is false. If the delegate holds several handlers,
        /// C# multicast invocation runs all of them and returns only the last one's value.
        /// </summary>
        public bool onbeforeactivate()
        {
            if (m_onbeforeactivateDelegate != null)
            return m_onbeforeactivateDelegate();
            return false;
        }
        public bool onbeforedeactivate()
        {
            if (m_onbeforedeactivateDelegate != null)
                return m_onbeforedeactivateDelegate();
            return false;
        }
        public bool onhelp()
        {
            if (m_onhelpDelegate != null)
                return m_onhelpDelegate();
            return false;
        }
        /// <summary>
        /// Assigning m_onclickDelegate changes what the caller receives from a fixed false to
        /// whatever the handler returns, so the false default holds only while the field is null.
        /// </summary>
        public bool onclick()
        {
            if (m_onclickDelegate != null)
                return m_onclickDelegate();
            return false;
        }
        public bool ondblclick()
        {
            if (m_ondblclickDelegate != null)
                return m_ondblclickDelegate();
            return false;
        }
        /// <summary>
        /// The key events differ in shape: onkeydown and onkeyup return nothing, while onkeypress
        /// below returns a bool, so only a key-press handler can hand a result back.
        /// </summary>
        public void onkeydown(){if(m_onkeydownDelegate != null) m_onkeydownDelegate(); return;}
        public void onkeyup(){if(m_onkeyupDelegate != null) m_onkeyupDelegate(); return;}
        public bool onkeypress()
        {
            if (m_onkeypressDelegate != null)
                return m_onkeypressDelegate();
            return false;
        }
        /// <summary>
        /// The mouse button and movement events all return void, unlike onmousewheel at the end,
        /// which returns the handler's bool.
        /// </summary>
        public void onmousedown(){if(m_onmousedownDelegate != null) m_onmousedownDelegate(); return;}
        public void onmousemove(){if(m_onmousemoveDelegate != null) m_onmousemoveDelegate(); return;}
        public void onmouseup(){if(m_onmouseupDelegate != null) m_onmouseupDelegate(); return;}
        public void onmouseout(){if(m_onmouseoutDelegate != null) m_onmouseoutDelegate(); return;}
        public void onmouseover(){if(m_onmouseoverDelegate != null) m_onmouseoverDelegate(); return;}
        public void onreadystatechange(){if(m_onreadystatechangeDelegate != null) m_onreadystatechangeDelegate(); return;}
        public bool onbeforeupdate()
        {
            if (m_onbeforeupdateDelegate != null)
                return m_onbeforeupdateDelegate();
            return false;
        }
        public void onafterupdate(){if(m_onafterupdateDelegate != null) m_onafterupdateDelegate(); return;}
        /// <summary>
        /// onrowexit returns the handler's bool, whereas its paired onrowenter returns void and so
        /// reports nothing back.
        /// </summary>
        public bool onrowexit()
        {
            if (m_onrowexitDelegate != null)
                return m_onrowexitDelegate();
            return false;
        }
        public void onrowenter(){if(m_onrowenterDelegate != null) m_onrowenterDelegate(); return;}
        public bool ondragstart()
        {
            if (m_ondragstartDelegate != null)
                return m_ondragstartDelegate();
            return false;
        }
        public bool onselectstart()
        {
            if (m_onselectstartDelegate != null)
                return m_onselectstartDelegate();
            return false;
        }
        public bool onerrorupdate()
        {
            if (m_onerrorupdateDelegate != null)
                return m_onerrorupdateDelegate();
            return false;
        }
        public bool oncontextmenu()
        {
            if (m_oncontextmenuDelegate != null)
                return m_oncontextmenuDelegate();
            return false;
        }
        public bool onstop()
        {
            if (m_onstopDelegate != null)
                return m_onstopDelegate();
            return false;
        }
        public void onrowsdelete(){if(m_onrowsdeleteDelegate != null) m_onrowsdeleteDelegate(); return;}
        /// <summary>
        /// From here through onselectionchange the methods are void and only forward the
        /// notification; the explicit return adds no behavior.
        /// </summary>
        public void onrowsinserted() {
			if(m_onrowsinsertedDelegate != null)
				m_onrowsinsertedDelegate(); 
			return;
		}
        public void oncellchange() {
			if(m_oncellchangeDelegate != null)
				m_oncellchangeDelegate(); 
			return;
		}
        public void onpropertychange() {
			if(m_onpropertychangeDelegate != null)
				m_onpropertychangeDelegate(); 
			return;
		}
        public void ondatasetchanged() {
			if(m_ondatasetchangedDelegate != null)
				m_ondatasetchangedDelegate(); 
			return;
		}
        public void ondataavailable() {
			if(m_ondataavailableDelegate != null)
				m_ondataavailableDelegate(); 
			return;
		}
        public void ondatasetcomplete() {
			if(m_ondatasetcompleteDelegate != null)
				m_ondatasetcompleteDelegate(); 
			return;
		}
        public void onbeforeeditfocus() {
			if(m_onbeforeeditfocusDelegate != null)
				m_onbeforeeditfocusDelegate(); 
			return;
		}
        public void onselectionchange() {
			if(m_onselectionchangeDelegate != null)
				m_onselectionchangeDelegate(); 
			return;
		}
        /// <summary>
        /// oncontrolselect and onmousewheel go back to the bool pattern and yield false when no
        /// handler is assigned.
        /// </summary>
        public bool oncontrolselect() {
			if(m_oncontrolselectDelegate != null)
				return m_oncontrolselectDelegate(); 
			return false;
		}
        public bool onmousewheel() {
			if(m_onmousewheelDelegate != null) 
				return m_onmousewheelDelegate(); 
			return false;
		}
		#endregion

		#region Constructor

        /// <summary>
        /// The constructor is internal, so only code in the same assembly can create a sink. The
        /// explicit null assignments repeat the defaults that fields already get, which makes the
        /// starting state plain: right after construction every method either does nothing or
        /// returns false.
        /// </summary>
        internal HTMLDocumentEvents_SinkHelper()
        {
            // m_dwCookie starts at 0; none of the event methods here read or change it.
            m_dwCookie = 0;
            m_onfocusinDelegate = null;
            m_onfocusoutDelegate = null;
            m_onactivateDelegate = null;
            m_ondeactivateDelegate = null;
            m_onbeforeactivateDelegate = null;
            m_onbeforedeactivateDelegate = null;
            m_onhelpDelegate = null;
            m_onclickDelegate = null;
            m_ondblclickDelegate = null;
            m_onkeydownDelegate = null;
            m_onkeyupDelegate = null;
            m_onkeypressDelegate = null;
            m_onmousedownDelegate = null;
            m_onmousemoveDelegate = null;
            m_onmouseupDelegate = null;
            m_onmouseoutDelegate = null;
            m_onmouseoverDelegate = null;
            m_onreadystatechangeDelegate = null;
            m_onbeforeupdateDelegate = null;
            m_onafterupdateDelegate = null;
            m_onrowexitDelegate = null;
            m_onrowenterDelegate = null;
            m_ondragstartDelegate = null;
            m_onselectstartDelegate = null;
            m_onerrorupdateDelegate = null;
            m_oncontextmenuDelegate = null;
            m_onstopDelegate = null;
            m_onrowsdeleteDelegate = null;
            m_onrowsinsertedDelegate = null;
            m_oncellchangeDelegate = null;
            m_onpropertychangeDelegate = null;
            m_ondatasetchangedDelegate = null;
            m_ondataavailableDelegate = null;
            m_ondatasetcompleteDelegate = null;
            m_onbeforeeditfocusDelegate = null;
            m_onselectionchangeDelegate = null;
            m_oncontrolselectDelegate = null;
            m_onmousewheelDelegate = null;
        }
		#endregion
    }
}
