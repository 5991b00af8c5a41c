/*
 * Turns calls on the HTMLLabelEvents2 interface into calls on .NET delegates, with one delegate
 * field for each event method. Each method reads its own field into a local. It does nothing when
 * that field is null, and otherwise passes the IHTMLEventObj argument unchanged to the delegate.
 * Methods with a bool result return false when no delegate is set and the delegate's own result
 * otherwise, so the class never produces true by itself. The methods share no state and need no
 * call order. The fields are internal and start null, so code with internal access must assign a
 * delegate before the matching event does anything; that code also holds m_dwCookie.
 */
using System.Runtime.InteropServices;

namespace MSHTML
{
	/// <summary>
	/// FHidden marks the type as hidden in a type library. ClassInterfaceType.None stops COM
	/// interop from generating a class interface, so COM clients reach this object only through the
	/// interfaces it implements. Sealed means no subclass can change how any event is forwarded.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
	public sealed class HTMLLabelEvents2_SinkHelper : HTMLLabelEvents2
	{
		/// <summary>
		/// This is the pattern every void method uses. When m_ondragleaveDelegate is null the call
		/// returns at once. Otherwise the delegate runs, and any exception it throws leaves this
		/// method as it is, since nothing here catches it.
		/// </summary>
		public void ondragleave(IHTMLEventObj pEvtObj)
		{
			// The field is read once into a local, so the null test and the call use the same
			// delegate even if another thread sets the field to null between them. Reading the
			// field twice could throw NullReferenceException in that case.
			HTMLLabelEvents2_ondragleaveEventHandler hTMLLabelEvents2_ondragleaveEventHandler = this.m_ondragleaveDelegate;
			if (hTMLLabelEvents2_ondragleaveEventHandler == null)
			{
				return;
			}
			// pEvtObj is forwarded without a null check or any inspection, so how a null or odd
			// event object is handled is up to the handler.
			hTMLLabelEvents2_ondragleaveEventHandler(pEvtObj);
		}

		/// <summary>
		/// This is the pattern every bool method uses: the result is false when no handler is set,
		/// and otherwise it is exactly what the handler returns.
		/// </summary>
		public bool ondrop(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_ondropEventHandler hTMLLabelEvents2_ondropEventHandler = this.m_ondropDelegate;
			// The && short-circuits. With m_ondropDelegate null, the delegate is never invoked and
			// the expression is false. With a handler that returns true, it evaluates to true &&
			// true, giving true.
			return hTMLLabelEvents2_ondropEventHandler != null && hTMLLabelEvents2_ondropEventHandler(pEvtObj);
		}

		/// <summary>
		/// onbeforecut and oncut read separate fields, so a handler set for one is never called for
		/// the other; each before-and-after pair must be wired on its own.
		/// </summary>
		public bool onbeforecut(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onbeforecutEventHandler hTMLLabelEvents2_onbeforecutEventHandler = this.m_onbeforecutDelegate;
			// If the delegate combines several handlers, all of them run in order and only the
			// last one's bool becomes the result. The earlier handlers' results are dropped.
			return hTMLLabelEvents2_onbeforecutEventHandler != null && hTMLLabelEvents2_onbeforecutEventHandler(pEvtObj);
		}

		public bool oncut(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_oncutEventHandler hTMLLabelEvents2_oncutEventHandler = this.m_oncutDelegate;
			return hTMLLabelEvents2_oncutEventHandler != null && hTMLLabelEvents2_oncutEventHandler(pEvtObj);
		}

		public bool onbeforecopy(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onbeforecopyEventHandler hTMLLabelEvents2_onbeforecopyEventHandler = this.m_onbeforecopyDelegate;
			return hTMLLabelEvents2_onbeforecopyEventHandler != null && hTMLLabelEvents2_onbeforecopyEventHandler(pEvtObj);
		}

		public bool oncopy(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_oncopyEventHandler hTMLLabelEvents2_oncopyEventHandler = this.m_oncopyDelegate;
			return hTMLLabelEvents2_oncopyEventHandler != null && hTMLLabelEvents2_oncopyEventHandler(pEvtObj);
		}

		/// <summary>
		/// Each method's return type must match the interface member it implements, so changing a
		/// bool method to void, or the reverse, stops the class compiling.
		/// </summary>
		public bool onbeforepaste(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onbeforepasteEventHandler hTMLLabelEvents2_onbeforepasteEventHandler = this.m_onbeforepasteDelegate;
			return hTMLLabelEvents2_onbeforepasteEventHandler != null && hTMLLabelEvents2_onbeforepasteEventHandler(pEvtObj);
		}

		public bool onpaste(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onpasteEventHandler hTMLLabelEvents2_onpasteEventHandler = this.m_onpasteDelegate;
			return hTMLLabelEvents2_onpasteEventHandler != null && hTMLLabelEvents2_onpasteEventHandler(pEvtObj);
		}

		/// <summary>
		/// A handler that throws yields neither true nor false. The exception leaves this method
		/// before the &amp;&amp; expression completes, and the caller receives the exception.
		/// </summary>
		public bool oncontextmenu(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_oncontextmenuEventHandler hTMLLabelEvents2_oncontextmenuEventHandler = this.m_oncontextmenuDelegate;
			return hTMLLabelEvents2_oncontextmenuEventHandler != null && hTMLLabelEvents2_oncontextmenuEventHandler(pEvtObj);
		}

		/// <summary>
		/// The handler runs synchronously on the calling thread before this method returns; the
		/// class does no queuing or thread switching of its own.
		/// </summary>
		public void onrowsdelete(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onrowsdeleteEventHandler hTMLLabelEvents2_onrowsdeleteEventHandler = this.m_onrowsdeleteDelegate;
			if (hTMLLabelEvents2_onrowsdeleteEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onrowsdeleteEventHandler(pEvtObj);
		}

		public void onrowsinserted(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onrowsinsertedEventHandler hTMLLabelEvents2_onrowsinsertedEventHandler = this.m_onrowsinsertedDelegate;
			if (hTMLLabelEvents2_onrowsinsertedEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onrowsinsertedEventHandler(pEvtObj);
		}

		public void oncellchange(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_oncellchangeEventHandler hTMLLabelEvents2_oncellchangeEventHandler = this.m_oncellchangeDelegate;
			if (hTMLLabelEvents2_oncellchangeEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_oncellchangeEventHandler(pEvtObj);
		}

		/// <summary>
		/// If a handler reassigns m_onreadystatechangeDelegate while it runs, the change applies
		/// from the next call, because this call already holds the old delegate in its local.
		/// </summary>
		public void onreadystatechange(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onreadystatechangeEventHandler hTMLLabelEvents2_onreadystatechangeEventHandler = this.m_onreadystatechangeDelegate;
			if (hTMLLabelEvents2_onreadystatechangeEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onreadystatechangeEventHandler(pEvtObj);
		}

		public void onlayoutcomplete(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onlayoutcompleteEventHandler hTMLLabelEvents2_onlayoutcompleteEventHandler = this.m_onlayoutcompleteDelegate;
			if (hTMLLabelEvents2_onlayoutcompleteEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onlayoutcompleteEventHandler(pEvtObj);
		}

		public void onpage(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onpageEventHandler hTMLLabelEvents2_onpageEventHandler = this.m_onpageDelegate;
			if (hTMLLabelEvents2_onpageEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onpageEventHandler(pEvtObj);
		}

		/// <summary>
		/// onmouseenter and onmouseleave are independent; nothing here pairs them or checks their
		/// order, so an enter without a matching leave is forwarded just the same.
		/// </summary>
		public void onmouseenter(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onmouseenterEventHandler hTMLLabelEvents2_onmouseenterEventHandler = this.m_onmouseenterDelegate;
			if (hTMLLabelEvents2_onmouseenterEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onmouseenterEventHandler(pEvtObj);
		}

		public void onmouseleave(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onmouseleaveEventHandler hTMLLabelEvents2_onmouseleaveEventHandler = this.m_onmouseleaveDelegate;
			if (hTMLLabelEvents2_onmouseleaveEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onmouseleaveEventHandler(pEvtObj);
		}

		public void onactivate(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onactivateEventHandler hTMLLabelEvents2_onactivateEventHandler = this.m_onactivateDelegate;
			if (hTMLLabelEvents2_onactivateEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onactivateEventHandler(pEvtObj);
		}

		public void ondeactivate(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_ondeactivateEventHandler hTMLLabelEvents2_ondeactivateEventHandler = this.m_ondeactivateDelegate;
			if (hTMLLabelEvents2_ondeactivateEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_ondeactivateEventHandler(pEvtObj);
		}

		public bool onbeforedeactivate(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onbeforedeactivateEventHandler hTMLLabelEvents2_onbeforedeactivateEventHandler = this.m_onbeforedeactivateDelegate;
			return hTMLLabelEvents2_onbeforedeactivateEventHandler != null && hTMLLabelEvents2_onbeforedeactivateEventHandler(pEvtObj);
		}

		public bool onbeforeactivate(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onbeforeactivateEventHandler hTMLLabelEvents2_onbeforeactivateEventHandler = this.m_onbeforeactivateDelegate;
			return hTMLLabelEvents2_onbeforeactivateEventHandler != null && hTMLLabelEvents2_onbeforeactivateEventHandler(pEvtObj);
		}

		/// <summary>
		/// Delegates are immutable, and adding a handler with += builds a new delegate object. A
		/// handler added while this method runs is therefore not called until the next event, since
		/// the local keeps the old invocation list.
		/// </summary>
		public void onfocusin(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onfocusinEventHandler hTMLLabelEvents2_onfocusinEventHandler = this.m_onfocusinDelegate;
			if (hTMLLabelEvents2_onfocusinEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onfocusinEventHandler(pEvtObj);
		}

		public void onfocusout(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onfocusoutEventHandler hTMLLabelEvents2_onfocusoutEventHandler = this.m_onfocusoutDelegate;
			if (hTMLLabelEvents2_onfocusoutEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onfocusoutEventHandler(pEvtObj);
		}

		public void onmove(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onmoveEventHandler hTMLLabelEvents2_onmoveEventHandler = this.m_onmoveDelegate;
			if (hTMLLabelEvents2_onmoveEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onmoveEventHandler(pEvtObj);
		}

		public bool oncontrolselect(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_oncontrolselectEventHandler hTMLLabelEvents2_oncontrolselectEventHandler = this.m_oncontrolselectDelegate;
			return hTMLLabelEvents2_oncontrolselectEventHandler != null && hTMLLabelEvents2_oncontrolselectEventHandler(pEvtObj);
		}

		/// <summary>
		/// onmovestart returns bool while onmove and onmoveend are void, so only a move-start
		/// handler can hand a result back through this class.
		/// </summary>
		public bool onmovestart(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onmovestartEventHandler hTMLLabelEvents2_onmovestartEventHandler = this.m_onmovestartDelegate;
			return hTMLLabelEvents2_onmovestartEventHandler != null && hTMLLabelEvents2_onmovestartEventHandler(pEvtObj);
		}

		public void onmoveend(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onmoveendEventHandler hTMLLabelEvents2_onmoveendEventHandler = this.m_onmoveendDelegate;
			if (hTMLLabelEvents2_onmoveendEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onmoveendEventHandler(pEvtObj);
		}

		public bool onresizestart(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onresizestartEventHandler hTMLLabelEvents2_onresizestartEventHandler = this.m_onresizestartDelegate;
			return hTMLLabelEvents2_onresizestartEventHandler != null && hTMLLabelEvents2_onresizestartEventHandler(pEvtObj);
		}

		public void onresizeend(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onresizeendEventHandler hTMLLabelEvents2_onresizeendEventHandler = this.m_onresizeendDelegate;
			if (hTMLLabelEvents2_onresizeendEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onresizeendEventHandler(pEvtObj);
		}

		public bool onmousewheel(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onmousewheelEventHandler hTMLLabelEvents2_onmousewheelEventHandler = this.m_onmousewheelDelegate;
			return hTMLLabelEvents2_onmousewheelEventHandler != null && hTMLLabelEvents2_onmousewheelEventHandler(pEvtObj);
		}

		public bool onhelp(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onhelpEventHandler hTMLLabelEvents2_onhelpEventHandler = this.m_onhelpDelegate;
			return hTMLLabelEvents2_onhelpEventHandler != null && hTMLLabelEvents2_onhelpEventHandler(pEvtObj);
		}

		/// <summary>
		/// With no handler assigned, onclick yields false whatever pEvtObj holds, because the event
		/// object is never looked at on that path.
		/// </summary>
		public bool onclick(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onclickEventHandler hTMLLabelEvents2_onclickEventHandler = this.m_onclickDelegate;
			return hTMLLabelEvents2_onclickEventHandler != null && hTMLLabelEvents2_onclickEventHandler(pEvtObj);
		}

		public bool ondblclick(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_ondblclickEventHandler hTMLLabelEvents2_ondblclickEventHandler = this.m_ondblclickDelegate;
			return hTMLLabelEvents2_ondblclickEventHandler != null && hTMLLabelEvents2_ondblclickEventHandler(pEvtObj);
		}

		public bool onkeypress(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onkeypressEventHandler hTMLLabelEvents2_onkeypressEventHandler = this.m_onkeypressDelegate;
			return hTMLLabelEvents2_onkeypressEventHandler != null && hTMLLabelEvents2_onkeypressEventHandler(pEvtObj);
		}

		/// <summary>
		/// onkeydown and onkeyup are void while onkeypress returns bool, so of the three key events
		/// only a keypress handler's result reaches the caller.
		/// </summary>
		public void onkeydown(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onkeydownEventHandler hTMLLabelEvents2_onkeydownEventHandler = this.m_onkeydownDelegate;
			if (hTMLLabelEvents2_onkeydownEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onkeydownEventHandler(pEvtObj);
		}

		public void onkeyup(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onkeyupEventHandler hTMLLabelEvents2_onkeyupEventHandler = this.m_onkeyupDelegate;
			if (hTMLLabelEvents2_onkeyupEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onkeyupEventHandler(pEvtObj);
		}

		public void onmouseout(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onmouseoutEventHandler hTMLLabelEvents2_onmouseoutEventHandler = this.m_onmouseoutDelegate;
			if (hTMLLabelEvents2_onmouseoutEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onmouseoutEventHandler(pEvtObj);
		}

		public void onmouseover(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onmouseoverEventHandler hTMLLabelEvents2_onmouseoverEventHandler = this.m_onmouseoverDelegate;
			if (hTMLLabelEvents2_onmouseoverEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onmouseoverEventHandler(pEvtObj);
		}

		/// <summary>
		/// With no handler set, each call costs only one field read and one null test, which
		/// matters for events raised as often as mouse movement.
		/// </summary>
		public void onmousemove(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onmousemoveEventHandler hTMLLabelEvents2_onmousemoveEventHandler = this.m_onmousemoveDelegate;
			if (hTMLLabelEvents2_onmousemoveEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onmousemoveEventHandler(pEvtObj);
		}

		public void onmousedown(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onmousedownEventHandler hTMLLabelEvents2_onmousedownEventHandler = this.m_onmousedownDelegate;
			if (hTMLLabelEvents2_onmousedownEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onmousedownEventHandler(pEvtObj);
		}

		public void onmouseup(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onmouseupEventHandler hTMLLabelEvents2_onmouseupEventHandler = this.m_onmouseupDelegate;
			if (hTMLLabelEvents2_onmouseupEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onmouseupEventHandler(pEvtObj);
		}

		public bool onselectstart(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onselectstartEventHandler hTMLLabelEvents2_onselectstartEventHandler = this.m_onselectstartDelegate;
			return hTMLLabelEvents2_onselectstartEventHandler != null && hTMLLabelEvents2_onselectstartEventHandler(pEvtObj);
		}

		public void onfilterchange(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onfilterchangeEventHandler hTMLLabelEvents2_onfilterchangeEventHandler = this.m_onfilterchangeDelegate;
			if (hTMLLabelEvents2_onfilterchangeEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onfilterchangeEventHandler(pEvtObj);
		}

		/// <summary>
		/// In the drag group, ondragstart, ondrag, ondragenter, ondragover and ondrop return bool,
		/// while ondragend and ondragleave are void and pass nothing back.
		/// </summary>
		public bool ondragstart(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_ondragstartEventHandler hTMLLabelEvents2_ondragstartEventHandler = this.m_ondragstartDelegate;
			return hTMLLabelEvents2_ondragstartEventHandler != null && hTMLLabelEvents2_ondragstartEventHandler(pEvtObj);
		}

		/// <summary>
		/// onbeforeupdate and onerrorupdate return bool while onafterupdate is void, so only the
		/// first two can report a handler's answer to the caller.
		/// </summary>
		public bool onbeforeupdate(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onbeforeupdateEventHandler hTMLLabelEvents2_onbeforeupdateEventHandler = this.m_onbeforeupdateDelegate;
			return hTMLLabelEvents2_onbeforeupdateEventHandler != null && hTMLLabelEvents2_onbeforeupdateEventHandler(pEvtObj);
		}

		public void onafterupdate(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onafterupdateEventHandler hTMLLabelEvents2_onafterupdateEventHandler = this.m_onafterupdateDelegate;
			if (hTMLLabelEvents2_onafterupdateEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onafterupdateEventHandler(pEvtObj);
		}

		public bool onerrorupdate(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onerrorupdateEventHandler hTMLLabelEvents2_onerrorupdateEventHandler = this.m_onerrorupdateDelegate;
			return hTMLLabelEvents2_onerrorupdateEventHandler != null && hTMLLabelEvents2_onerrorupdateEventHandler(pEvtObj);
		}

		/// <summary>
		/// onrowexit returns a handler result but onrowenter does not; the two read unrelated
		/// fields and can be wired independently.
		/// </summary>
		public bool onrowexit(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onrowexitEventHandler hTMLLabelEvents2_onrowexitEventHandler = this.m_onrowexitDelegate;
			return hTMLLabelEvents2_onrowexitEventHandler != null && hTMLLabelEvents2_onrowexitEventHandler(pEvtObj);
		}

		public void onrowenter(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onrowenterEventHandler hTMLLabelEvents2_onrowenterEventHandler = this.m_onrowenterDelegate;
			if (hTMLLabelEvents2_onrowenterEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onrowenterEventHandler(pEvtObj);
		}

		public void ondatasetchanged(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_ondatasetchangedEventHandler hTMLLabelEvents2_ondatasetchangedEventHandler = this.m_ondatasetchangedDelegate;
			if (hTMLLabelEvents2_ondatasetchangedEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_ondatasetchangedEventHandler(pEvtObj);
		}

		public void ondataavailable(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_ondataavailableEventHandler hTMLLabelEvents2_ondataavailableEventHandler = this.m_ondataavailableDelegate;
			if (hTMLLabelEvents2_ondataavailableEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_ondataavailableEventHandler(pEvtObj);
		}

		public void ondatasetcomplete(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_ondatasetcompleteEventHandler hTMLLabelEvents2_ondatasetcompleteEventHandler = this.m_ondatasetcompleteDelegate;
			if (hTMLLabelEvents2_ondatasetcompleteEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_ondatasetcompleteEventHandler(pEvtObj);
		}

		public void onlosecapture(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onlosecaptureEventHandler hTMLLabelEvents2_onlosecaptureEventHandler = this.m_onlosecaptureDelegate;
			if (hTMLLabelEvents2_onlosecaptureEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onlosecaptureEventHandler(pEvtObj);
		}

		/// <summary>
		/// Nothing here guards against re-entry. If a handler causes this method to be called
		/// again, the nested call reads the field afresh and runs the handler again while the outer
		/// call is still in progress.
		/// </summary>
		public void onpropertychange(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onpropertychangeEventHandler hTMLLabelEvents2_onpropertychangeEventHandler = this.m_onpropertychangeDelegate;
			if (hTMLLabelEvents2_onpropertychangeEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onpropertychangeEventHandler(pEvtObj);
		}

		public void onscroll(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onscrollEventHandler hTMLLabelEvents2_onscrollEventHandler = this.m_onscrollDelegate;
			if (hTMLLabelEvents2_onscrollEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onscrollEventHandler(pEvtObj);
		}

		public void onfocus(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onfocusEventHandler hTMLLabelEvents2_onfocusEventHandler = this.m_onfocusDelegate;
			if (hTMLLabelEvents2_onfocusEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onfocusEventHandler(pEvtObj);
		}

		public void onblur(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onblurEventHandler hTMLLabelEvents2_onblurEventHandler = this.m_onblurDelegate;
			if (hTMLLabelEvents2_onblurEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onblurEventHandler(pEvtObj);
		}

		public void onresize(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_onresizeEventHandler hTMLLabelEvents2_onresizeEventHandler = this.m_onresizeDelegate;
			if (hTMLLabelEvents2_onresizeEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_onresizeEventHandler(pEvtObj);
		}

		/// <summary>
		/// ondrag uses the bool pattern: with a handler that returns false, the method returns
		/// false exactly as it does when no handler is set, so the caller cannot tell the two
		/// apart.
		/// </summary>
		public bool ondrag(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_ondragEventHandler hTMLLabelEvents2_ondragEventHandler = this.m_ondragDelegate;
			return hTMLLabelEvents2_ondragEventHandler != null && hTMLLabelEvents2_ondragEventHandler(pEvtObj);
		}

		public void ondragend(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_ondragendEventHandler hTMLLabelEvents2_ondragendEventHandler = this.m_ondragendDelegate;
			if (hTMLLabelEvents2_ondragendEventHandler == null)
			{
				return;
			}
			hTMLLabelEvents2_ondragendEventHandler(pEvtObj);
		}

		/// <summary>
		/// Like every method here, ondragenter touches only its own field, so it can be called any
		/// number of times and in any order with the other drag events.
		/// </summary>
		public bool ondragenter(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_ondragenterEventHandler hTMLLabelEvents2_ondragenterEventHandler = this.m_ondragenterDelegate;
			return hTMLLabelEvents2_ondragenterEventHandler != null && hTMLLabelEvents2_ondragenterEventHandler(pEvtObj);
		}

		public bool ondragover(IHTMLEventObj pEvtObj)
		{
			HTMLLabelEvents2_ondragoverEventHandler hTMLLabelEvents2_ondragoverEventHandler = this.m_ondragoverDelegate;
			// For example, with m_ondragoverDelegate holding a handler that returns true, the
			// expression is not-null && true, which is true. After the field is set to null, the
			// next call returns false without invoking anything.
			return hTMLLabelEvents2_ondragoverEventHandler != null && hTMLLabelEvents2_ondragoverEventHandler(pEvtObj);
		}

		/// <summary>
		/// Being internal, the constructor can be called only by code with internal access. The
		/// assignments below store the values the fields already hold by default, so a new instance
		/// forwards no events until its fields are assigned.
		/// </summary>
		internal HTMLLabelEvents2_SinkHelper()
		{
			// m_dwCookie starts at 0, and nothing in this class reads or changes it afterwards;
			// its value is managed entirely outside this class.
			this.m_dwCookie = 0;
			// Each handler field starts null, which makes its void method do nothing and its bool
			// method return false.
			this.m_ondragleaveDelegate = null;
			this.m_ondropDelegate = null;
			this.m_onbeforecutDelegate = null;
			this.m_oncutDelegate = null;
			this.m_onbeforecopyDelegate = null;
			this.m_oncopyDelegate = null;
			this.m_onbeforepasteDelegate = null;
			this.m_onpasteDelegate = null;
			this.m_oncontextmenuDelegate = null;
			this.m_onrowsdeleteDelegate = null;
			this.m_onrowsinsertedDelegate = null;
			this.m_oncellchangeDelegate = null;
			this.m_onreadystatechangeDelegate = null;
			this.m_onlayoutcompleteDelegate = null;
			this.m_onpageDelegate = null;
			this.m_onmouseenterDelegate = null;
			this.m_onmouseleaveDelegate = null;
			this.m_onactivateDelegate = null;
			this.m_ondeactivateDelegate = null;
			this.m_onbeforedeactivateDelegate = null;
			this.m_onbeforeactivateDelegate = null;
			this.m_onfocusinDelegate = null;
			this.m_onfocusoutDelegate = null;
			this.m_onmoveDelegate = null;
			this.m_oncontrolselectDelegate = null;
			this.m_onmovestartDelegate = null;
			this.m_onmoveendDelegate = null;
			this.m_onresizestartDelegate = null;
			this.m_onresizeendDelegate = null;
			this.m_onmousewheelDelegate = null;
			this.m_onhelpDelegate = null;
			this.m_onclickDelegate = null;
			this.m_ondblclickDelegate = null;
			this.m_onkeypressDelegate = null;
			this.m_onkeydownDelegate = null;
			this.m_onkeyupDelegate = null;
			this.m_onmouseoutDelegate = null;
			this.m_onmouseoverDelegate = null;
			this.m_onmousemoveDelegate = null;
			this.m_onmousedownDelegate = null;
			this.m_onmouseupDelegate = null;
			this.m_onselectstartDelegate = null;
			this.m_onfilterchangeDelegate = null;
			this.m_ondragstartDelegate = null;
			this.m_onbeforeupdateDelegate = null;
			this.m_onafterupdateDelegate = null;
			this.m_onerrorupdateDelegate = null;
			this.m_onrowexitDelegate = null;
			this.m_onrowenterDelegate = null;
			this.m_ondatasetchangedDelegate = null;
			this.m_ondataavailableDelegate = null;
			this.m_ondatasetcompleteDelegate = null;
			this.m_onlosecaptureDelegate = null;
			this.m_onpropertychangeDelegate = null;
			this.m_onscrollDelegate = null;
			this.m_onfocusDelegate = null;
			this.m_onblurDelegate = null;
			this.m_onresizeDelegate = null;
			this.m_ondragDelegate = null;
			this.m_ondragendDelegate = null;
			this.m_ondragenterDelegate = null;
			// This is the last of the initial assignments. Adding an event means adding both a
			// field and a method that reads it; a line here is optional because a new field
			// defaults to null anyway.
			this.m_ondragoverDelegate = null;
		}


		// Fields
		internal int m_dwCookie;
		/// <summary>
		/// There is one field per event method, and each method reads only the field with its own
		/// event name. Setting a field back to null detaches that event from the next call on.
		/// </summary>
		internal HTMLLabelEvents2_ondragleaveEventHandler m_ondragleaveDelegate;
		/// <summary>
		/// Each field has its own delegate type, so a handler of one event's type cannot be stored
		/// in another event's field without a conversion; the compiler rejects such an assignment.
		/// </summary>
		internal HTMLLabelEvents2_ondropEventHandler m_ondropDelegate;
		internal HTMLLabelEvents2_onbeforecutEventHandler m_onbeforecutDelegate;
		internal HTMLLabelEvents2_oncutEventHandler m_oncutDelegate;
		internal HTMLLabelEvents2_onbeforecopyEventHandler m_onbeforecopyDelegate;
		internal HTMLLabelEvents2_oncopyEventHandler m_oncopyDelegate;
		internal HTMLLabelEvents2_onbeforepasteEventHandler m_onbeforepasteDelegate;
		internal HTMLLabelEvents2_onpasteEventHandler m_onpasteDelegate;
		internal HTMLLabelEvents2_oncontextmenuEventHandler m_oncontextmenuDelegate;
		internal HTMLLabelEvents2_onrowsdeleteEventHandler m_onrowsdeleteDelegate;
		internal HTMLLabelEvents2_onrowsinsertedEventHandler m_onrowsinsertedDelegate;
		internal HTMLLabelEvents2_oncellchangeEventHandler m_oncellchangeDelegate;
		internal HTMLLabelEvents2_onreadystatechangeEventHandler m_onreadystatechangeDelegate;
		internal HTMLLabelEvents2_onlayoutcompleteEventHandler m_onlayoutcompleteDelegate;
		internal HTMLLabelEvents2_onpageEventHandler m_onpageDelegate;
		internal HTMLLabelEvents2_onmouseenterEventHandler m_onmouseenterDelegate;
		internal HTMLLabelEvents2_onmouseleaveEventHandler m_onmouseleaveDelegate;
		internal HTMLLabelEvents2_onactivateEventHandler m_onactivateDelegate;
		internal HTMLLabelEvents2_ondeactivateEventHandler m_ondeactivateDelegate;
		internal HTMLLabelEvents2_onbeforedeactivateEventHandler m_onbeforedeactivateDelegate;
		internal HTMLLabelEvents2_onbeforeactivateEventHandler m_onbeforeactivateDelegate;
		internal HTMLLabelEvents2_onfocusinEventHandler m_onfocusinDelegate;
		internal HTMLLabelEvents2_onfocusoutEventHandler m_onfocusoutDelegate;
		internal HTMLLabelEvents2_onmoveEventHandler m_onmoveDelegate;
		internal HTMLLabelEvents2_oncontrolselectEventHandler m_oncontrolselectDelegate;
		internal HTMLLabelEvents2_onmovestartEventHandler m_onmovestartDelegate;
		internal HTMLLabelEvents2_onmoveendEventHandler m_onmoveendDelegate;
		internal HTMLLabelEvents2_onresizestartEventHandler m_onresizestartDelegate;
		internal HTMLLabelEvents2_onresizeendEventHandler m_onresizeendDelegate;
		internal HTMLLabelEvents2_onmousewheelEventHandler m_onmousewheelDelegate;
		internal HTMLLabelEvents2_onhelpEventHandler m_onhelpDelegate;
		internal HTMLLabelEvents2_onclickEventHandler m_onclickDelegate;
		internal HTMLLabelEvents2_ondblclickEventHandler m_ondblclickDelegate;
		internal HTMLLabelEvents2_onkeypressEventHandler m_onkeypressDelegate;
		internal HTMLLabelEvents2_onkeydownEventHandler m_onkeydownDelegate;
		internal HTMLLabelEvents2_onkeyupEventHandler m_onkeyupDelegate;
		internal HTMLLabelEvents2_onmouseoutEventHandler m_onmouseoutDelegate;
		internal HTMLLabelEvents2_onmouseoverEventHandler m_onmouseoverDelegate;
		internal HTMLLabelEvents2_onmousemoveEventHandler m_onmousemoveDelegate;
		internal HTMLLabelEvents2_onmousedownEventHandler m_onmousedownDelegate;
		internal HTMLLabelEvents2_onmouseupEventHandler m_onmouseupDelegate;
		internal HTMLLabelEvents2_onselectstartEventHandler m_onselectstartDelegate;
		internal HTMLLabelEvents2_onfilterchangeEventHandler m_onfilterchangeDelegate;
		internal HTMLLabelEvents2_ondragstartEventHandler m_ondragstartDelegate;
		internal HTMLLabelEvents2_onbeforeupdateEventHandler m_onbeforeupdateDelegate;
		internal HTMLLabelEvents2_onafterupdateEventHandler m_onafterupdateDelegate;
		internal HTMLLabelEvents2_onerrorupdateEventHandler m_onerrorupdateDelegate;
		internal HTMLLabelEvents2_onrowexitEventHandler m_onrowexitDelegate;
		internal HTMLLabelEvents2_onrowenterEventHandler m_onrowenterDelegate;
		internal HTMLLabelEvents2_ondatasetchangedEventHandler m_ondatasetchangedDelegate;
		internal HTMLLabelEvents2_ondataavailableEventHandler m_ondataavailableDelegate;
		internal HTMLLabelEvents2_ondatasetcompleteEventHandler m_ondatasetcompleteDelegate;
		internal HTMLLabelEvents2_onlosecaptureEventHandler m_onlosecaptureDelegate;
		internal HTMLLabelEvents2_onpropertychangeEventHandler m_onpropertychangeDelegate;
		internal HTMLLabelEvents2_onscrollEventHandler m_onscrollDelegate;
		internal HTMLLabelEvents2_onfocusEventHandler m_onfocusDelegate;
		internal HTMLLabelEvents2_onblurEventHandler m_onblurDelegate;
		internal HTMLLabelEvents2_onresizeEventHandler m_onresizeDelegate;
		internal HTMLLabelEvents2_ondragEventHandler m_ondragDelegate;
		internal HTMLLabelEvents2_ondragendEventHandler m_ondragendDelegate;
		internal HTMLLabelEvents2_ondragenterEventHandler m_ondragenterDelegate;
		/// <summary>
		/// This class never writes these fields after construction. Every later assignment comes
		/// from code with internal access, which decides which events have handlers.
		/// </summary>
		internal HTMLLabelEvents2_ondragoverEventHandler m_ondragoverDelegate;
	}
}
