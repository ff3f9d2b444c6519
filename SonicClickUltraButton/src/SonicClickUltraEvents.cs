/*
 * The rest of the second control's event interop: the state enum its draw callbacks carry, its
 * source interface, one delegate per event, the event interface that names the provider for the
 * runtime, and the provider's fields and teardown.
 */
#pragma warning disable 1591, 465, 618

using System.Collections;
using System.Runtime.InteropServices;

namespace SonicClickUltraButton
{
    /// <summary>
    /// Declares the managed side of the second control's outgoing events: the source interface with
    /// 29 methods, one delegate per method with the same ref parameters in the same order, and an
    /// event interface that ties both to the provider through ComEventInterface. When managed code
    /// subscribes to an event on the control, the runtime passes the subscription to that provider,
    /// whose sink helpers implement the source interface and forward each call to a stored
    /// delegate. Finalize drops every subscription at once under a lock on the provider.
    /// ButtonStatesSC travels by ref as the last argument of the six draw events, with normal,
    /// selected and clicked at 0, 1 and 2.
    /// </summary>
    public enum ButtonStatesSC { normal, selected, clicked }

    /// <summary>The control's source interface; each sink helper handed to Advise implements it.</summary>
    [Guid("46b5550e-e61a-47bf-bdad-9a09e9d15638"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __SonicClickUltra
    {
        /// <summary>
        /// Every parameter is ref, so a value a handler assigns, such as allowedEffects here, is
        /// what the caller reads back when the call returns.
        /// </summary>
        void OLEStartDrag(ref VBRUN.DataObject data, ref int allowedEffects);
        void OLESetData(ref VBRUN.DataObject data, ref short dataFormat);
        void OLEGiveFeedback(ref int effect, ref bool defaultCursors);
        /// <summary>
        /// The only drag method with a state argument; x and y are float here, as in the mouse
        /// methods, while MouseWheel passes its x and y as int.
        /// </summary>
        void OLEDragOver(ref VBRUN.DataObject data, ref int effect, ref short button, ref short shift, ref float x, ref float y, ref short state);
        void OLEDragDrop(ref VBRUN.DataObject data, ref int effect, ref short button, ref short shift, ref float x, ref float y);
        void OLECompleteDrag(ref int effect);
        /// <summary>
        /// The two Draw*Render and two Draw*Icon methods share one parameter list: an int named
        /// myhDC, x, y, w and h, four more ints named aL, aT, aR and aB, then the button state;
        /// DrawBeforeBorder and BeforeDraw leave out the four a* values.
        /// </summary>
        void DrawAfterFinalRender(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState);
        void DrawBeforeFinalRender(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState);
        void DrawAfterIcon(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState);
        void DrawBeforeIcon(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState);
        void DrawBeforeBorder(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref ButtonStatesSC buttonState);
        void BeforeDraw(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref ButtonStatesSC buttonState);
        void MouseWheel(ref bool wheelUp, ref short button, ref short shift, ref int x, ref int y);
        void MiddleDblClick();
        void MiddleClick();
        void RightDblClick();
        void RightClick();
        void ArrowMouseUp(ref short button, ref short shift, ref float x, ref float y);
        void ArrowMouseDown(ref short button, ref short shift, ref float x, ref float y);
        void MouseOut();
        void MouseIn();
        void MouseUp(ref short button, ref short shift, ref float x, ref float y);
        void MouseMove(ref short button, ref short shift, ref float x, ref float y);
        void MouseDown(ref short button, ref short shift, ref float x, ref float y);
        void KeyUp(ref short keyCode, ref short shift);
        /// <summary>
        /// keyAscii is the only argument here, and because it is ref, a handler's assignment to it
        /// reaches the caller.
        /// </summary>
        void KeyPress(ref short keyAscii);
        void KeyDown(ref short keyCode, ref short shift);
        void DblClick();
        void Click();
    }

    /// <summary>
    /// Each delegate repeats the parameter list of the source method with the same name exactly, so
    /// a sink helper can pass its arguments straight through by ref; changing the types on one side
    /// without the other stops the helper's Invoke call from compiling.
    /// </summary>
    public delegate void __SonicClickUltra_OLEStartDragEventHandler(ref VBRUN.DataObject data, ref int allowedEffects);
    public delegate void __SonicClickUltra_OLESetDataEventHandler(ref VBRUN.DataObject data, ref short dataFormat);
    public delegate void __SonicClickUltra_OLEGiveFeedbackEventHandler(ref int effect, ref bool defaultCursors);
    public delegate void __SonicClickUltra_OLEDragOverEventHandler(ref VBRUN.DataObject data, ref int effect, ref short button, ref short shift, ref float x, ref float y, ref short state);
    public delegate void __SonicClickUltra_OLEDragDropEventHandler(ref VBRUN.DataObject data, ref int effect, ref short button, ref short shift, ref float x, ref float y);
    public delegate void __SonicClickUltra_OLECompleteDragEventHandler(ref int effect);
    public delegate void __SonicClickUltra_DrawAfterFinalRenderEventHandler(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState);
    public delegate void __SonicClickUltra_DrawBeforeFinalRenderEventHandler(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState);
    public delegate void __SonicClickUltra_DrawAfterIconEventHandler(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState);
    public delegate void __SonicClickUltra_DrawBeforeIconEventHandler(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState);
    public delegate void __SonicClickUltra_DrawBeforeBorderEventHandler(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref ButtonStatesSC buttonState);
    public delegate void __SonicClickUltra_BeforeDrawEventHandler(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref ButtonStatesSC buttonState);
    /// <summary>
    /// MouseWheel takes x and y as int, unlike the float coordinates of MouseUp, MouseMove,
    /// MouseDown and the arrow delegates, so one handler method can't serve both kinds.
    /// </summary>
    public delegate void __SonicClickUltra_MouseWheelEventHandler(ref bool wheelUp, ref short button, ref short shift, ref int x, ref int y);
    public delegate void __SonicClickUltra_MiddleDblClickEventHandler();
    public delegate void __SonicClickUltra_MiddleClickEventHandler();
    public delegate void __SonicClickUltra_RightDblClickEventHandler();
    public delegate void __SonicClickUltra_RightClickEventHandler();
    public delegate void __SonicClickUltra_ArrowMouseUpEventHandler(ref short button, ref short shift, ref float x, ref float y);
    public delegate void __SonicClickUltra_ArrowMouseDownEventHandler(ref short button, ref short shift, ref float x, ref float y);
    public delegate void __SonicClickUltra_MouseOutEventHandler();
    public delegate void __SonicClickUltra_MouseInEventHandler();
    public delegate void __SonicClickUltra_MouseUpEventHandler(ref short button, ref short shift, ref float x, ref float y);
    public delegate void __SonicClickUltra_MouseMoveEventHandler(ref short button, ref short shift, ref float x, ref float y);
    public delegate void __SonicClickUltra_MouseDownEventHandler(ref short button, ref short shift, ref float x, ref float y);
    public delegate void __SonicClickUltra_KeyUpEventHandler(ref short keyCode, ref short shift);
    public delegate void __SonicClickUltra_KeyPressEventHandler(ref short keyAscii);
    public delegate void __SonicClickUltra_KeyDownEventHandler(ref short keyCode, ref short shift);
    public delegate void __SonicClickUltra_DblClickEventHandler();
    public delegate void __SonicClickUltra_ClickEventHandler();

    /// <summary>The control's events; the attribute tells the runtime which provider serves them.</summary>
    [ComEventInterface(typeof(__SonicClickUltra), typeof(__SonicClickUltra_EventProvider))]
    public interface __SonicClickUltra_Event
    {
        /// <summary>
        /// The events follow the same order and names as the source methods and delegates; adding a
        /// handler to one of them on the control goes to the provider named in the attribute, not
        /// to a managed field.
        /// </summary>
        event __SonicClickUltra_OLEStartDragEventHandler OLEStartDrag;
        event __SonicClickUltra_OLESetDataEventHandler OLESetData;
        event __SonicClickUltra_OLEGiveFeedbackEventHandler OLEGiveFeedback;
        event __SonicClickUltra_OLEDragOverEventHandler OLEDragOver;
        event __SonicClickUltra_OLEDragDropEventHandler OLEDragDrop;
        event __SonicClickUltra_OLECompleteDragEventHandler OLECompleteDrag;
        event __SonicClickUltra_DrawAfterFinalRenderEventHandler DrawAfterFinalRender;
        event __SonicClickUltra_DrawBeforeFinalRenderEventHandler DrawBeforeFinalRender;
        event __SonicClickUltra_DrawAfterIconEventHandler DrawAfterIcon;
        event __SonicClickUltra_DrawBeforeIconEventHandler DrawBeforeIcon;
        event __SonicClickUltra_DrawBeforeBorderEventHandler DrawBeforeBorder;
        event __SonicClickUltra_BeforeDrawEventHandler BeforeDraw;
        event __SonicClickUltra_MouseWheelEventHandler MouseWheel;
        event __SonicClickUltra_MiddleDblClickEventHandler MiddleDblClick;
        event __SonicClickUltra_MiddleClickEventHandler MiddleClick;
        event __SonicClickUltra_RightDblClickEventHandler RightDblClick;
        event __SonicClickUltra_RightClickEventHandler RightClick;
        event __SonicClickUltra_ArrowMouseUpEventHandler ArrowMouseUp;
        event __SonicClickUltra_ArrowMouseDownEventHandler ArrowMouseDown;
        event __SonicClickUltra_MouseOutEventHandler MouseOut;
        event __SonicClickUltra_MouseInEventHandler MouseIn;
        event __SonicClickUltra_MouseUpEventHandler MouseUp;
        event __SonicClickUltra_MouseMoveEventHandler MouseMove;
        event __SonicClickUltra_MouseDownEventHandler MouseDown;
        event __SonicClickUltra_KeyUpEventHandler KeyUp;
        event __SonicClickUltra_KeyPressEventHandler KeyPress;
        event __SonicClickUltra_KeyDownEventHandler KeyDown;
        event __SonicClickUltra_DblClickEventHandler DblClick;
        event __SonicClickUltra_ClickEventHandler Click;
    }

    internal sealed partial class __SonicClickUltra_EventProvider
    {
        private UCOMIConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Null means no connection is open; Finalize tests it first, which turns a repeated call
        /// into a no-op and also skips the helper list.
        /// </summary>
        private UCOMIConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Each entry is a __SonicClickUltra_SinkHelper whose m_dwCookie identifies its Advise;
        /// Finalize casts every element to that type, so any other object in the list throws
        /// InvalidCastException during teardown.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;

        /// <summary>
        /// Unadvises every helper still listed and releases the connection point, as the last
        /// remove_ would; Dispose calls it.
        /// </summary>
        public void Finalize()
        {
            // Locks the provider instance itself, so teardown runs one at a time with any other
            // code that locks the same object.
            System.Threading.Monitor.Enter(this);
            try
            {
                // Returning inside try still runs the finally block, so the lock is released on
                // this early exit as well.
                if (m_ConnectionPoint == null) return;
                // If Unadvise throws for one helper, the loop stops there, the release and the
                // clearing below are skipped, and both fields keep their values; the finally block
                // still exits the lock.
                foreach (__SonicClickUltra_SinkHelper helper in m_aEventSinkHelpers)
                {
                    m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                }
                // ReleaseComObject lowers the wrapper's reference count on the connection point,
                // and once it reaches zero the wrapper can no longer be used, which is why the
                // field is cleared right after.
                Marshal.ReleaseComObject(m_ConnectionPoint);
                m_ConnectionPoint = null;
                // With both fields null the provider looks as if nothing was ever advised, and a
                // later call returns at the null check.
                m_aEventSinkHelpers = null;
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
    }
}
