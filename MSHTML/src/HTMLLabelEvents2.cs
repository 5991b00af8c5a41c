/*
 * Declares the dispatch event interface a label source raises and a delegate type for each of its
 * events. Unlike the document interface, every event here carries an IHTMLEventObj, which the
 * source supplies and the sink passes on to the handler. The tests expect its type to name the
 * event without the on prefix, so firing onmouseover yields mouseover. EventProvider looks up the
 * Guid attribute as the interface ID on the source, and it matches the delegate types against the
 * fields of an HTMLLabelEvents2_SinkHelper.
 */
using System.Runtime.InteropServices;

namespace MSHTML
{
    /// <summary>
    /// The events a label element raises, in the order its sink declares them. Each sink of this
    /// interface is one connection to the event source; the engine calls these methods on it.
    /// </summary>
    [Guid("7D484F79-17FC-56F9-B0D4-5E80862389BC"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface HTMLLabelEvents2
    {
        /// <summary>
        /// The interface has 62 events. Many of the names also appear in HTMLDocumentEvents, but
        /// here they are separate methods of a separate interface and each takes the event object.
        /// </summary>
        void ondragleave(IHTMLEventObj pEvtObj);
        /// <summary>
        /// A bool event returns the handler's answer to the source. Drop, the cut, copy and paste
        /// events, and their before events all answer this way.
        /// </summary>
        bool ondrop(IHTMLEventObj pEvtObj);
        bool onbeforecut(IHTMLEventObj pEvtObj);
        bool oncut(IHTMLEventObj pEvtObj);
        bool onbeforecopy(IHTMLEventObj pEvtObj);
        bool oncopy(IHTMLEventObj pEvtObj);
        bool onbeforepaste(IHTMLEventObj pEvtObj);
        bool onpaste(IHTMLEventObj pEvtObj);
        /// <summary>
        /// oncontextmenu returns bool both here and in HTMLDocumentEvents, so a handler's return
        /// value reaches the source in either case.
        /// </summary>
        bool oncontextmenu(IHTMLEventObj pEvtObj);
        void onrowsdelete(IHTMLEventObj pEvtObj);
        void onrowsinserted(IHTMLEventObj pEvtObj);
        void oncellchange(IHTMLEventObj pEvtObj);
        void onreadystatechange(IHTMLEventObj pEvtObj);
        void onlayoutcomplete(IHTMLEventObj pEvtObj);
        void onpage(IHTMLEventObj pEvtObj);
        /// <summary>
        /// Mouse-enter and mouse-leave have no counterpart in HTMLDocumentEvents, so only a label
        /// sink can receive them.
        /// </summary>
        void onmouseenter(IHTMLEventObj pEvtObj);
        void onmouseleave(IHTMLEventObj pEvtObj);
        void onactivate(IHTMLEventObj pEvtObj);
        void ondeactivate(IHTMLEventObj pEvtObj);
        bool onbeforedeactivate(IHTMLEventObj pEvtObj);
        /// <summary>
        /// Before-deactivate is declared ahead of before-activate here, the reverse of
        /// HTMLDocumentEvents. The two interfaces are separate, so their orders need not agree.
        /// </summary>
        bool onbeforeactivate(IHTMLEventObj pEvtObj);
        void onfocusin(IHTMLEventObj pEvtObj);
        void onfocusout(IHTMLEventObj pEvtObj);
        void onmove(IHTMLEventObj pEvtObj);
        bool oncontrolselect(IHTMLEventObj pEvtObj);
        bool onmovestart(IHTMLEventObj pEvtObj);
        void onmoveend(IHTMLEventObj pEvtObj);
        bool onresizestart(IHTMLEventObj pEvtObj);
        void onresizeend(IHTMLEventObj pEvtObj);
        bool onmousewheel(IHTMLEventObj pEvtObj);
        bool onhelp(IHTMLEventObj pEvtObj);
        bool onclick(IHTMLEventObj pEvtObj);
        bool ondblclick(IHTMLEventObj pEvtObj);
        bool onkeypress(IHTMLEventObj pEvtObj);
        void onkeydown(IHTMLEventObj pEvtObj);
        void onkeyup(IHTMLEventObj pEvtObj);
        void onmouseout(IHTMLEventObj pEvtObj);
        /// <summary>
        /// The tests fire this event on a label source and expect the handler to receive an
        /// EventObj whose type is mouseover.
        /// </summary>
        void onmouseover(IHTMLEventObj pEvtObj);
        void onmousemove(IHTMLEventObj pEvtObj);
        void onmousedown(IHTMLEventObj pEvtObj);
        void onmouseup(IHTMLEventObj pEvtObj);
        bool onselectstart(IHTMLEventObj pEvtObj);
        void onfilterchange(IHTMLEventObj pEvtObj);
        bool ondragstart(IHTMLEventObj pEvtObj);
        bool onbeforeupdate(IHTMLEventObj pEvtObj);
        void onafterupdate(IHTMLEventObj pEvtObj);
        bool onerrorupdate(IHTMLEventObj pEvtObj);
        bool onrowexit(IHTMLEventObj pEvtObj);
        void onrowenter(IHTMLEventObj pEvtObj);
        void ondatasetchanged(IHTMLEventObj pEvtObj);
        void ondataavailable(IHTMLEventObj pEvtObj);
        void ondatasetcomplete(IHTMLEventObj pEvtObj);
        void onlosecapture(IHTMLEventObj pEvtObj);
        void onpropertychange(IHTMLEventObj pEvtObj);
        void onscroll(IHTMLEventObj pEvtObj);
        /// <summary>
        /// onfocus and onblur appear only in this interface, next to the focusin and focusout
        /// events that both interfaces declare.
        /// </summary>
        void onfocus(IHTMLEventObj pEvtObj);
        void onblur(IHTMLEventObj pEvtObj);
        void onresize(IHTMLEventObj pEvtObj);
        bool ondrag(IHTMLEventObj pEvtObj);
        void ondragend(IHTMLEventObj pEvtObj);
        bool ondragenter(IHTMLEventObj pEvtObj);
        /// <summary>
        /// Drag, drag-enter and drag-over return bool, while drag-end and drag-leave return
        /// nothing.
        /// </summary>
        bool ondragover(IHTMLEventObj pEvtObj);
    }

    /// <summary>
    /// Each delegate mirrors the event of the same name, with the same return type and the single
    /// IHTMLEventObj parameter. A handler must accept that parameter even when it ignores it.
    /// </summary>
    public delegate void HTMLLabelEvents2_ondragleaveEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_ondropEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onbeforecutEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_oncutEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onbeforecopyEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_oncopyEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onbeforepasteEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onpasteEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_oncontextmenuEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onrowsdeleteEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onrowsinsertedEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_oncellchangeEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onreadystatechangeEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onlayoutcompleteEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onpageEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onmouseenterEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onmouseleaveEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onactivateEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_ondeactivateEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onbeforedeactivateEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onbeforeactivateEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onfocusinEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onfocusoutEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onmoveEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_oncontrolselectEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onmovestartEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onmoveendEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onresizestartEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onresizeendEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onmousewheelEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onhelpEventHandler(IHTMLEventObj pEvtObj);
    /// <summary>
    /// HandlerOfAnotherInterfaceIsRejected adds a handler of this type to a document provider. Add
    /// throws ArgumentException because the document sink has no field of this type.
    /// </summary>
    public delegate bool HTMLLabelEvents2_onclickEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_ondblclickEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onkeypressEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onkeydownEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onkeyupEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onmouseoutEventHandler(IHTMLEventObj pEvtObj);
    /// <summary>
    /// EventOfA2InterfaceGetsTheEventObject passes a lambda of this type that stores its argument.
    /// The void return type lets the assignment serve as the lambda's body without producing an
    /// answer.
    /// </summary>
    public delegate void HTMLLabelEvents2_onmouseoverEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onmousemoveEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onmousedownEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onmouseupEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onselectstartEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onfilterchangeEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_ondragstartEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onbeforeupdateEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onafterupdateEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onerrorupdateEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_onrowexitEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onrowenterEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_ondatasetchangedEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_ondataavailableEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_ondatasetcompleteEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onlosecaptureEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onpropertychangeEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onscrollEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onfocusEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onblurEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_onresizeEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_ondragEventHandler(IHTMLEventObj pEvtObj);
    public delegate void HTMLLabelEvents2_ondragendEventHandler(IHTMLEventObj pEvtObj);
    public delegate bool HTMLLabelEvents2_ondragenterEventHandler(IHTMLEventObj pEvtObj);
    /// <summary>
    /// Remove finds the sink by calling Equals on the stored delegate, which for delegates compares
    /// target and method. A handler must therefore be removed with a delegate equal to the one
    /// added.
    /// </summary>
    public delegate bool HTMLLabelEvents2_ondragoverEventHandler(IHTMLEventObj pEvtObj);
}
