/*
 * Receives the button element event calls declared by HTMLButtonElementEvents and passes each one
 * to a delegate stored in a matching m_<event>Delegate field. Every method reads its field once
 * into a local and invokes it only when it is not null. Methods the interface declares as bool
 * return the delegate's result, or false when no delegate is stored. The constructor starts the
 * helper with m_dwCookie at 0 and every delegate field null, so until delegates are assigned, each
 * call either does nothing or returns false. The class is hidden in the type library and, through
 * ClassInterfaceType.None, gets no generated class interface, so COM sees only the interfaces it
 * implements.
 */
namespace MSHTML {
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed partial class HTMLButtonElementEvents_SinkHelper : HTMLButtonElementEvents {
        
        /// <summary>
        /// The field is copied to a local before the test so that the check and the call use the
        /// same delegate. If another thread clears m_ondragleaveDelegate between them, the call
        /// still goes to the delegate that was read instead of throwing NullReferenceException. A
        /// handler read here can therefore still run once after it has been removed.
        /// </summary>
        public void ondragleave() {
            HTMLButtonElementEvents_ondragleaveEventHandler dragleaveEvent = m_ondragleaveDelegate;
            if ((dragleaveEvent != null)) {
                // No arguments go in and nothing comes back. An exception thrown by the handler
                // propagates to whoever called ondragleave.
                dragleaveEvent();
            }
        }
        
        /// <summary>
        /// This uses the same read, test and invoke pattern as ondragleave, but the interface
        /// declares a bool result, so the handler's answer is passed back to the caller.
        /// </summary>
        public bool ondrop() {
            HTMLButtonElementEvents_ondropEventHandler dropEvent = m_ondropDelegate;
            if ((dropEvent != null)) {
                // If the delegate combines several handlers, all of them run in order, but only
                // the last one's return value comes back. For example, handlers answering true and
                // then false make ondrop return false.
                return dropEvent();
            }
            else {
                // With no handler stored, the caller receives false and cannot tell this apart
                // from a handler that returned false itself.
                return false;
            }
        }
        
        /// <summary>
        /// Each bool method, this one included, relies on its delegate type returning bool. The
        /// method's return type is fixed by the interface, so changing the delegate to a void type
        /// would stop the return statement from compiling.
        /// </summary>
        public bool onbeforecut() {
            HTMLButtonElementEvents_onbeforecutEventHandler beforecutEvent = m_onbeforecutDelegate;
            if ((beforecutEvent != null)) {
                return beforecutEvent();
            }
            else {
                return false;
            }
        }
        
        public bool oncut() {
            HTMLButtonElementEvents_oncutEventHandler cutEvent = m_oncutDelegate;
            if ((cutEvent != null)) {
                return cutEvent();
            }
            else {
                return false;
            }
        }
        
        public bool onbeforecopy() {
            HTMLButtonElementEvents_onbeforecopyEventHandler beforecopyEvent = m_onbeforecopyDelegate;
            if ((beforecopyEvent != null)) {
                return beforecopyEvent();
            }
            else {
                return false;
            }
        }
        
        /// <summary>
        /// oncopy only reads m_oncopyDelegate. A null in any other field has no effect on this
        /// call, and a null here has no effect on the others.
        /// </summary>
        public bool oncopy() {
            HTMLButtonElementEvents_oncopyEventHandler copyEvent = m_oncopyDelegate;
            if ((copyEvent != null)) {
                return copyEvent();
            }
            else {
                return false;
            }
        }
        
        public bool onbeforepaste() {
            HTMLButtonElementEvents_onbeforepasteEventHandler beforepasteEvent = m_onbeforepasteDelegate;
            if ((beforepasteEvent != null)) {
                return beforepasteEvent();
            }
            else {
                return false;
            }
        }
        
        public bool onpaste() {
            HTMLButtonElementEvents_onpasteEventHandler pasteEvent = m_onpasteDelegate;
            if ((pasteEvent != null)) {
                return pasteEvent();
            }
            else {
                return false;
            }
        }
        
        /// <summary>
        /// oncontextmenu returns false when no handler is stored, and returns the handler's result
        /// unchanged when one is.
        /// </summary>
        public bool oncontextmenu() {
            HTMLButtonElementEvents_oncontextmenuEventHandler contextmenuEvent = m_oncontextmenuDelegate;
            if ((contextmenuEvent != null)) {
                return contextmenuEvent();
            }
            else {
                return false;
            }
        }
        
        /// <summary>
        /// Void methods give the caller no feedback. A handler can react to onrowsdelete but cannot
        /// report anything through this call.
        /// </summary>
        public void onrowsdelete() {
            HTMLButtonElementEvents_onrowsdeleteEventHandler rowsdeleteEvent = m_onrowsdeleteDelegate;
            if ((rowsdeleteEvent != null)) {
                rowsdeleteEvent();
            }
        }
        
        public void onrowsinserted() {
            HTMLButtonElementEvents_onrowsinsertedEventHandler rowsinsertedEvent = m_onrowsinsertedDelegate;
            if ((rowsinsertedEvent != null)) {
                rowsinsertedEvent();
            }
        }
        
        public void oncellchange() {
            HTMLButtonElementEvents_oncellchangeEventHandler cellchangeEvent = m_oncellchangeDelegate;
            if ((cellchangeEvent != null)) {
                cellchangeEvent();
            }
        }
        
        /// <summary>
        /// The handler is invoked with no parameters, so any state it needs has to come from its
        /// own target object or captured variables.
        /// </summary>
        public void onreadystatechange() {
            HTMLButtonElementEvents_onreadystatechangeEventHandler readystatechangeEvent = m_onreadystatechangeDelegate;
            if ((readystatechangeEvent != null)) {
                readystatechangeEvent();
            }
        }
        
        public void onbeforeeditfocus() {
            HTMLButtonElementEvents_onbeforeeditfocusEventHandler beforeeditfocusEvent = m_onbeforeeditfocusDelegate;
            if ((beforeeditfocusEvent != null)) {
                beforeeditfocusEvent();
            }
        }
        
        public void onlayoutcomplete() {
            HTMLButtonElementEvents_onlayoutcompleteEventHandler layoutcompleteEvent = m_onlayoutcompleteDelegate;
            if ((layoutcompleteEvent != null)) {
                layoutcompleteEvent();
            }
        }
        
        public void onpage() {
            HTMLButtonElementEvents_onpageEventHandler pageEvent = m_onpageDelegate;
            if ((pageEvent != null)) {
                pageEvent();
            }
        }
        
        /// <summary>
        /// Handlers run synchronously on the calling thread. The result is known before
        /// onbeforedeactivate returns, and a slow handler delays the caller by the same amount.
        /// </summary>
        public bool onbeforedeactivate() {
            HTMLButtonElementEvents_onbeforedeactivateEventHandler beforedeactivateEvent = m_onbeforedeactivateDelegate;
            if ((beforedeactivateEvent != null)) {
                return beforedeactivateEvent();
            }
            else {
                return false;
            }
        }
        
        public bool onbeforeactivate() {
            HTMLButtonElementEvents_onbeforeactivateEventHandler beforeactivateEvent = m_onbeforeactivateDelegate;
            if ((beforeactivateEvent != null)) {
                return beforeactivateEvent();
            }
            else {
                return false;
            }
        }
        
        public void onmove() {
            HTMLButtonElementEvents_onmoveEventHandler moveEvent = m_onmoveDelegate;
            if ((moveEvent != null)) {
                moveEvent();
            }
        }
        
        public bool oncontrolselect() {
            HTMLButtonElementEvents_oncontrolselectEventHandler controlselectEvent = m_oncontrolselectDelegate;
            if ((controlselectEvent != null)) {
                return controlselectEvent();
            }
            else {
                return false;
            }
        }
        
        public bool onmovestart() {
            HTMLButtonElementEvents_onmovestartEventHandler movestartEvent = m_onmovestartDelegate;
            if ((movestartEvent != null)) {
                return movestartEvent();
            }
            else {
                return false;
            }
        }
        
        public void onmoveend() {
            HTMLButtonElementEvents_onmoveendEventHandler moveendEvent = m_onmoveendDelegate;
            if ((moveendEvent != null)) {
                moveendEvent();
            }
        }
        
        /// <summary>
        /// onresizestart returns bool while onresizeend further down is void. Each method's shape
        /// follows its interface signature, not any pairing between start and end events.
        /// </summary>
        public bool onresizestart() {
            HTMLButtonElementEvents_onresizestartEventHandler resizestartEvent = m_onresizestartDelegate;
            if ((resizestartEvent != null)) {
                return resizestartEvent();
            }
            else {
                return false;
            }
        }
        
        public void onresizeend() {
            HTMLButtonElementEvents_onresizeendEventHandler resizeendEvent = m_onresizeendDelegate;
            if ((resizeendEvent != null)) {
                resizeendEvent();
            }
        }
        
        public void onmouseenter() {
            HTMLButtonElementEvents_onmouseenterEventHandler mouseenterEvent = m_onmouseenterDelegate;
            if ((mouseenterEvent != null)) {
                mouseenterEvent();
            }
        }
        
        public void onmouseleave() {
            HTMLButtonElementEvents_onmouseleaveEventHandler mouseleaveEvent = m_onmouseleaveDelegate;
            if ((mouseleaveEvent != null)) {
                mouseleaveEvent();
            }
        }
        
        /// <summary>
        /// A mousewheel handler's bool result is returned exactly as the handler produced it, with
        /// nothing combined or negated along the way.
        /// </summary>
        public bool onmousewheel() {
            HTMLButtonElementEvents_onmousewheelEventHandler mousewheelEvent = m_onmousewheelDelegate;
            if ((mousewheelEvent != null)) {
                return mousewheelEvent();
            }
            else {
                return false;
            }
        }
        
        public void onactivate() {
            HTMLButtonElementEvents_onactivateEventHandler activateEvent = m_onactivateDelegate;
            if ((activateEvent != null)) {
                activateEvent();
            }
        }
        
        public void ondeactivate() {
            HTMLButtonElementEvents_ondeactivateEventHandler deactivateEvent = m_ondeactivateDelegate;
            if ((deactivateEvent != null)) {
                deactivateEvent();
            }
        }
        
        public void onfocusin() {
            HTMLButtonElementEvents_onfocusinEventHandler focusinEvent = m_onfocusinDelegate;
            if ((focusinEvent != null)) {
                focusinEvent();
            }
        }
        
        public void onfocusout() {
            HTMLButtonElementEvents_onfocusoutEventHandler focusoutEvent = m_onfocusoutDelegate;
            if ((focusoutEvent != null)) {
                focusoutEvent();
            }
        }
        
        public bool onhelp() {
            HTMLButtonElementEvents_onhelpEventHandler helpEvent = m_onhelpDelegate;
            if ((helpEvent != null)) {
                return helpEvent();
            }
            else {
                return false;
            }
        }
        
        /// <summary>
        /// Worked case: with m_onclickDelegate null, onclick returns false. After a delegate that
        /// returns true is stored, the next call returns true. After the field is set back to null,
        /// calls return false again.
        /// </summary>
        public bool onclick() {
            HTMLButtonElementEvents_onclickEventHandler clickEvent = m_onclickDelegate;
            if ((clickEvent != null)) {
                return clickEvent();
            }
            else {
                return false;
            }
        }
        
        public bool ondblclick() {
            HTMLButtonElementEvents_ondblclickEventHandler dblclickEvent = m_ondblclickDelegate;
            if ((dblclickEvent != null)) {
                return dblclickEvent();
            }
            else {
                return false;
            }
        }
        
        public bool onkeypress() {
            HTMLButtonElementEvents_onkeypressEventHandler keypressEvent = m_onkeypressDelegate;
            if ((keypressEvent != null)) {
                return keypressEvent();
            }
            else {
                return false;
            }
        }
        
        /// <summary>
        /// onkeydown is void while onkeypress above is bool. A handler for onkeydown has no way to
        /// return a value through this method.
        /// </summary>
        public void onkeydown() {
            HTMLButtonElementEvents_onkeydownEventHandler keydownEvent = m_onkeydownDelegate;
            if ((keydownEvent != null)) {
                keydownEvent();
            }
        }
        
        public void onkeyup() {
            HTMLButtonElementEvents_onkeyupEventHandler keyupEvent = m_onkeyupDelegate;
            if ((keyupEvent != null)) {
                keyupEvent();
            }
        }
        
        public void onmouseout() {
            HTMLButtonElementEvents_onmouseoutEventHandler mouseoutEvent = m_onmouseoutDelegate;
            if ((mouseoutEvent != null)) {
                mouseoutEvent();
            }
        }
        
        public void onmouseover() {
            HTMLButtonElementEvents_onmouseoverEventHandler mouseoverEvent = m_onmouseoverDelegate;
            if ((mouseoverEvent != null)) {
                mouseoverEvent();
            }
        }
        
        public void onmousemove() {
            HTMLButtonElementEvents_onmousemoveEventHandler mousemoveEvent = m_onmousemoveDelegate;
            if ((mousemoveEvent != null)) {
                mousemoveEvent();
            }
        }
        
        public void onmousedown() {
            HTMLButtonElementEvents_onmousedownEventHandler mousedownEvent = m_onmousedownDelegate;
            if ((mousedownEvent != null)) {
                mousedownEvent();
            }
        }
        
        public void onmouseup() {
            HTMLButtonElementEvents_onmouseupEventHandler mouseupEvent = m_onmouseupDelegate;
            if ((mouseupEvent != null)) {
                mouseupEvent();
            }
        }
        
        /// <summary>
        /// If two handlers are combined here and the first throws, the exception leaves
        /// onselectstart at once. The second handler never runs, and no value is returned.
        /// </summary>
        public bool onselectstart() {
            HTMLButtonElementEvents_onselectstartEventHandler selectstartEvent = m_onselectstartDelegate;
            if ((selectstartEvent != null)) {
                return selectstartEvent();
            }
            else {
                return false;
            }
        }
        
        public void onfilterchange() {
            HTMLButtonElementEvents_onfilterchangeEventHandler filterchangeEvent = m_onfilterchangeDelegate;
            if ((filterchangeEvent != null)) {
                filterchangeEvent();
            }
        }
        
        public bool ondragstart() {
            HTMLButtonElementEvents_ondragstartEventHandler dragstartEvent = m_ondragstartDelegate;
            if ((dragstartEvent != null)) {
                return dragstartEvent();
            }
            else {
                return false;
            }
        }
        
        public bool onbeforeupdate() {
            HTMLButtonElementEvents_onbeforeupdateEventHandler beforeupdateEvent = m_onbeforeupdateDelegate;
            if ((beforeupdateEvent != null)) {
                return beforeupdateEvent();
            }
            else {
                return false;
            }
        }
        
        public void onafterupdate() {
            HTMLButtonElementEvents_onafterupdateEventHandler afterupdateEvent = m_onafterupdateDelegate;
            if ((afterupdateEvent != null)) {
                afterupdateEvent();
            }
        }
        
        /// <summary>
        /// onerrorupdate returns false both when no handler is stored and when the handler itself
        /// returns false.
        /// </summary>
        public bool onerrorupdate() {
            HTMLButtonElementEvents_onerrorupdateEventHandler errorupdateEvent = m_onerrorupdateDelegate;
            if ((errorupdateEvent != null)) {
                return errorupdateEvent();
            }
            else {
                return false;
            }
        }
        
        public bool onrowexit() {
            HTMLButtonElementEvents_onrowexitEventHandler rowexitEvent = m_onrowexitDelegate;
            if ((rowexitEvent != null)) {
                return rowexitEvent();
            }
            else {
                return false;
            }
        }
        
        public void onrowenter() {
            HTMLButtonElementEvents_onrowenterEventHandler rowenterEvent = m_onrowenterDelegate;
            if ((rowenterEvent != null)) {
                rowenterEvent();
            }
        }
        
        public void ondatasetchanged() {
            HTMLButtonElementEvents_ondatasetchangedEventHandler datasetchangedEvent = m_ondatasetchangedDelegate;
            if ((datasetchangedEvent != null)) {
                datasetchangedEvent();
            }
        }
        
        public void ondataavailable() {
            HTMLButtonElementEvents_ondataavailableEventHandler dataavailableEvent = m_ondataavailableDelegate;
            if ((dataavailableEvent != null)) {
                dataavailableEvent();
            }
        }
        
        public void ondatasetcomplete() {
            HTMLButtonElementEvents_ondatasetcompleteEventHandler datasetcompleteEvent = m_ondatasetcompleteDelegate;
            if ((datasetcompleteEvent != null)) {
                datasetcompleteEvent();
            }
        }
        
        public void onlosecapture() {
            HTMLButtonElementEvents_onlosecaptureEventHandler losecaptureEvent = m_onlosecaptureDelegate;
            if ((losecaptureEvent != null)) {
                losecaptureEvent();
            }
        }
        
        /// <summary>
        /// Every method follows one naming scheme. Method onX reads field m_onXDelegate, of type
        /// HTMLButtonElementEvents_onXEventHandler, into a local named after X without the "on".
        /// Adding an event means adding the method and field, plus a null assignment in the
        /// constructor.
        /// </summary>
        public void onpropertychange() {
            HTMLButtonElementEvents_onpropertychangeEventHandler propertychangeEvent = m_onpropertychangeDelegate;
            if ((propertychangeEvent != null)) {
                propertychangeEvent();
            }
        }
        
        public void onscroll() {
            HTMLButtonElementEvents_onscrollEventHandler scrollEvent = m_onscrollDelegate;
            if ((scrollEvent != null)) {
                scrollEvent();
            }
        }
        
        public void onfocus() {
            HTMLButtonElementEvents_onfocusEventHandler focusEvent = m_onfocusDelegate;
            if ((focusEvent != null)) {
                focusEvent();
            }
        }
        
        public void onblur() {
            HTMLButtonElementEvents_onblurEventHandler blurEvent = m_onblurDelegate;
            if ((blurEvent != null)) {
                blurEvent();
            }
        }
        
        public void onresize() {
            HTMLButtonElementEvents_onresizeEventHandler resizeEvent = m_onresizeDelegate;
            if ((resizeEvent != null)) {
                resizeEvent();
            }
        }
        
        /// <summary>
        /// ondrag, ondragenter and ondragover return bool, while ondragleave and ondragend are
        /// void. Wiring a handler of the wrong delegate shape to one of these fails at compile time
        /// rather than misbehaving at run time.
        /// </summary>
        public bool ondrag() {
            HTMLButtonElementEvents_ondragEventHandler dragEvent = m_ondragDelegate;
            if ((dragEvent != null)) {
                return dragEvent();
            }
            else {
                return false;
            }
        }
        
        public void ondragend() {
            HTMLButtonElementEvents_ondragendEventHandler dragendEvent = m_ondragendDelegate;
            if ((dragendEvent != null)) {
                dragendEvent();
            }
        }
        
        public bool ondragenter() {
            HTMLButtonElementEvents_ondragenterEventHandler dragenterEvent = m_ondragenterDelegate;
            if ((dragenterEvent != null)) {
                return dragenterEvent();
            }
            else {
                return false;
            }
        }
        
        /// <summary>
        /// ondragover ends the list of event methods and follows the same bool pattern as ondrag
        /// and ondragenter.
        /// </summary>
        public bool ondragover() {
            HTMLButtonElementEvents_ondragoverEventHandler dragoverEvent = m_ondragoverDelegate;
            if ((dragoverEvent != null)) {
                return dragoverEvent();
            }
            else {
                return false;
            }
        }
        
        /// <summary>
        /// The constructor is internal, so only code in the same assembly can create a helper.
        /// Callers outside the assembly reach it only through the interface it implements.
        /// </summary>
        internal HTMLButtonElementEvents_SinkHelper() {
            // These assignments set the same values the runtime already gives the fields of a new
            // object. They change nothing observable, but they spell out every slot's starting
            // state.
            m_dwCookie = 0;
            // Each event method above has its field set to null in this list, in the same order as
            // the methods. A newly added event needs its own line here to keep that
            // correspondence.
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
            m_onhelpDelegate = null;
            // Right after construction, onclick and the other bool methods return false, because
            // their fields are null until something assigns them.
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
            // Once construction finishes, ondragover returns false and ondragleave does nothing
            // until their fields are given delegates.
            m_ondragoverDelegate = null;
        }
    }
}
