/*
 * Bridges the button control's event interface to the hosting wrapper by implementing every
 * callback as a forward to a matching raise method on the wrapper held in parent. Callbacks with
 * by-reference arguments all follow one sequence: build an event object from the incoming values,
 * have the wrapper raise it, then write the object's fields back into the ref parameters. Because
 * writing a ref parameter is how a callee returns data to its caller, whatever a handler stores on
 * the event object is what the control sees once the call returns. Callbacks without arguments
 * pass a fresh EventArgs and return nothing.
 */
namespace AxSonicClickProButton
{
    using System;
    using SonicClickProButton;
    using VBRUN;

    /// <summary>
    /// Receives the control's callbacks through the __SonicClickPro interface it implements. Every
    /// method is virtual, so a subclass can change the forwarding, but an override that skips the
    /// write-back drops any values the handlers changed.
    /// </summary>
    public class AxSonicClickProEventMulticaster : __SonicClickPro
    {
        /// <summary>
        /// The only state, set once by the constructor and read by every callback; it serves as
        /// both the raising object and the sender argument.
        /// </summary>
        private AxSonicClickPro parent;

        /// <summary>
        /// The constructor does not check parent, so a null wrapper shows up only as a
        /// NullReferenceException when the first callback dereferences it.
        /// </summary>
        public AxSonicClickProEventMulticaster(AxSonicClickPro parent)
        {
            this.parent = parent;
        }

        public virtual void OLEStartDrag(ref DataObject data, ref int allowedEffects)
        {
            __SonicClickPro_OLEStartDragEvent oLEStartDragEvent = new __SonicClickPro_OLEStartDragEvent(data, allowedEffects);
            // The wrapper is passed twice, once as the object that raises and once as the sender,
            // so handlers see the wrapper as sender and not this multicaster.
            parent.RaiseOnOLEStartDrag(parent, oLEStartDragEvent);
            // The write-back must come after the raise, since only then can the fields carry
            // handler changes; a handler that throws skips these lines, so the ref arguments keep
            // their incoming values and the exception goes back to the caller.
            data = oLEStartDragEvent.data;
            allowedEffects = oLEStartDragEvent.allowedEffects;
        }

        /// <summary>
        /// Same sequence as OLEStartDrag, with the data object and the format number both returned,
        /// so a handler may replace either one.
        /// </summary>
        public virtual void OLESetData(ref DataObject data, ref short dataFormat)
        {
            __SonicClickPro_OLESetDataEvent oLESetDataEvent = new __SonicClickPro_OLESetDataEvent(data, dataFormat);
            parent.RaiseOnOLESetData(parent, oLESetDataEvent);
            data = oLESetDataEvent.data;
            dataFormat = oLESetDataEvent.dataFormat;
        }

        public virtual void OLEGiveFeedback(ref int effect, ref bool defaultCursors)
        {
            // Both the effect and the defaultCursors flag go back to the control; a handler that
            // leaves the event untouched returns the incoming values unchanged.
            __SonicClickPro_OLEGiveFeedbackEvent oLEGiveFeedbackEvent = new __SonicClickPro_OLEGiveFeedbackEvent(effect, defaultCursors);
            parent.RaiseOnOLEGiveFeedback(parent, oLEGiveFeedbackEvent);
            effect = oLEGiveFeedbackEvent.effect;
            defaultCursors = oLEGiveFeedbackEvent.defaultCursors;
        }

        public virtual void OLEDragOver(ref DataObject data, ref int effect, ref short button, ref short shift, ref float x, ref float y, ref short state)
        {
            // All seven arguments are copied back, even the coordinates and the button and shift
            // values, so any field a handler alters, including position, reaches the control.
            __SonicClickPro_OLEDragOverEvent oLEDragOverEvent = new __SonicClickPro_OLEDragOverEvent(data, effect, button, shift, x, y, state);
            parent.RaiseOnOLEDragOver(parent, oLEDragOverEvent);
            // Worked case: if the incoming effect is 3 and a handler sets the event's effect to 0,
            // the control reads 0 from the effect argument when this call returns.
            data = oLEDragOverEvent.data;
            effect = oLEDragOverEvent.effect;
            button = oLEDragOverEvent.button;
            shift = oLEDragOverEvent.shift;
            x = oLEDragOverEvent.x;
            y = oLEDragOverEvent.y;
            state = oLEDragOverEvent.state;
        }

        public virtual void OLEDragDrop(ref DataObject data, ref int effect, ref short button, ref short shift, ref float x, ref float y)
        {
            // Like OLEDragOver but without the state argument; the effect a handler leaves on the
            // event object is the one the control receives for the drop.
            __SonicClickPro_OLEDragDropEvent oLEDragDropEvent = new __SonicClickPro_OLEDragDropEvent(data, effect, button, shift, x, y);
            parent.RaiseOnOLEDragDrop(parent, oLEDragDropEvent);
            data = oLEDragDropEvent.data;
            effect = oLEDragDropEvent.effect;
            button = oLEDragDropEvent.button;
            shift = oLEDragDropEvent.shift;
            x = oLEDragDropEvent.x;
            y = oLEDragDropEvent.y;
        }

        public virtual void OLECompleteDrag(ref int effect)
        {
            // Only the effect is carried, and it is returned after the handlers run, matching the
            // other drag callbacks.
            __SonicClickPro_OLECompleteDragEvent oLECompleteDragEvent = new __SonicClickPro_OLECompleteDragEvent(effect);
            parent.RaiseOnOLECompleteDrag(parent, oLECompleteDragEvent);
            effect = oLECompleteDragEvent.effect;
        }

        public virtual void DrawAfterFinalRender(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState)
        {
            // The ten drawing arguments, the device context handle, the x, y, w and h box, the aL,
            // aT, aR and aB values and the button state, are passed in and returned as a unit. A
            // handler can therefore change any of them, the handle included, before the control
            // continues.
            __SonicClickPro_DrawAfterFinalRenderEvent drawAfterFinalRenderEvent = new __SonicClickPro_DrawAfterFinalRenderEvent(myhDC, x, y, w, h, aL, aT, aR, aB, buttonState);
            parent.RaiseOnDrawAfterFinalRender(parent, drawAfterFinalRenderEvent);
            myhDC = drawAfterFinalRenderEvent.myhDC;
            x = drawAfterFinalRenderEvent.x;
            y = drawAfterFinalRenderEvent.y;
            w = drawAfterFinalRenderEvent.w;
            h = drawAfterFinalRenderEvent.h;
            aL = drawAfterFinalRenderEvent.aL;
            aT = drawAfterFinalRenderEvent.aT;
            aR = drawAfterFinalRenderEvent.aR;
            aB = drawAfterFinalRenderEvent.aB;
            buttonState = drawAfterFinalRenderEvent.buttonState;
        }

        public virtual void DrawBeforeFinalRender(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState)
        {
            // Same ten-argument round trip as DrawAfterFinalRender; only the event type and the
            // raise method differ.
            __SonicClickPro_DrawBeforeFinalRenderEvent drawBeforeFinalRenderEvent = new __SonicClickPro_DrawBeforeFinalRenderEvent(myhDC, x, y, w, h, aL, aT, aR, aB, buttonState);
            parent.RaiseOnDrawBeforeFinalRender(parent, drawBeforeFinalRenderEvent);
            myhDC = drawBeforeFinalRenderEvent.myhDC;
            x = drawBeforeFinalRenderEvent.x;
            y = drawBeforeFinalRenderEvent.y;
            w = drawBeforeFinalRenderEvent.w;
            h = drawBeforeFinalRenderEvent.h;
            aL = drawBeforeFinalRenderEvent.aL;
            aT = drawBeforeFinalRenderEvent.aT;
            aR = drawBeforeFinalRenderEvent.aR;
            aB = drawBeforeFinalRenderEvent.aB;
            buttonState = drawBeforeFinalRenderEvent.buttonState;
        }

        public virtual void DrawAfterIcon(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState)
        {
            // Same ten-argument round trip as the other drawing stages, forwarded through the
            // after-icon raise method.
            __SonicClickPro_DrawAfterIconEvent drawAfterIconEvent = new __SonicClickPro_DrawAfterIconEvent(myhDC, x, y, w, h, aL, aT, aR, aB, buttonState);
            parent.RaiseOnDrawAfterIcon(parent, drawAfterIconEvent);
            myhDC = drawAfterIconEvent.myhDC;
            x = drawAfterIconEvent.x;
            y = drawAfterIconEvent.y;
            w = drawAfterIconEvent.w;
            h = drawAfterIconEvent.h;
            aL = drawAfterIconEvent.aL;
            aT = drawAfterIconEvent.aT;
            aR = drawAfterIconEvent.aR;
            aB = drawAfterIconEvent.aB;
            buttonState = drawAfterIconEvent.buttonState;
        }

        public virtual void DrawBeforeIcon(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState)
        {
            // Same ten-argument round trip, forwarded through the before-icon raise method.
            __SonicClickPro_DrawBeforeIconEvent drawBeforeIconEvent = new __SonicClickPro_DrawBeforeIconEvent(myhDC, x, y, w, h, aL, aT, aR, aB, buttonState);
            parent.RaiseOnDrawBeforeIcon(parent, drawBeforeIconEvent);
            myhDC = drawBeforeIconEvent.myhDC;
            x = drawBeforeIconEvent.x;
            y = drawBeforeIconEvent.y;
            w = drawBeforeIconEvent.w;
            h = drawBeforeIconEvent.h;
            aL = drawBeforeIconEvent.aL;
            aT = drawBeforeIconEvent.aT;
            aR = drawBeforeIconEvent.aR;
            aB = drawBeforeIconEvent.aB;
            buttonState = drawBeforeIconEvent.buttonState;
        }

        public virtual void DrawBeforeBorder(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref ButtonStatesSC buttonState)
        {
            // The border stage carries only the handle, the x, y, w and h box and the button
            // state, with no aL, aT, aR or aB values, so six arguments are returned.
            __SonicClickPro_DrawBeforeBorderEvent drawBeforeBorderEvent = new __SonicClickPro_DrawBeforeBorderEvent(myhDC, x, y, w, h, buttonState);
            parent.RaiseOnDrawBeforeBorder(parent, drawBeforeBorderEvent);
            myhDC = drawBeforeBorderEvent.myhDC;
            x = drawBeforeBorderEvent.x;
            y = drawBeforeBorderEvent.y;
            w = drawBeforeBorderEvent.w;
            h = drawBeforeBorderEvent.h;
            buttonState = drawBeforeBorderEvent.buttonState;
        }

        public virtual void BeforeDraw(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref ButtonStatesSC buttonState)
        {
            // Same six-argument round trip as DrawBeforeBorder, forwarded through the before-draw
            // raise method.
            __SonicClickPro_BeforeDrawEvent beforeDrawEvent = new __SonicClickPro_BeforeDrawEvent(myhDC, x, y, w, h, buttonState);
            parent.RaiseOnBeforeDraw(parent, beforeDrawEvent);
            myhDC = beforeDrawEvent.myhDC;
            x = beforeDrawEvent.x;
            y = beforeDrawEvent.y;
            w = beforeDrawEvent.w;
            h = beforeDrawEvent.h;
            buttonState = beforeDrawEvent.buttonState;
        }

        public virtual void MouseWheel(ref bool wheelUp, ref short button, ref short shift, ref int x, ref int y)
        {
            // The wheel direction flag, the button and shift values and the integer coordinates
            // all go back; here x and y are int, not float as in the other mouse callbacks.
            __SonicClickPro_MouseWheelEvent mouseWheelEvent = new __SonicClickPro_MouseWheelEvent(wheelUp, button, shift, x, y);
            parent.RaiseOnMouseWheelEvent(parent, mouseWheelEvent);
            wheelUp = mouseWheelEvent.wheelUp;
            button = mouseWheelEvent.button;
            shift = mouseWheelEvent.shift;
            x = mouseWheelEvent.x;
            y = mouseWheelEvent.y;
        }

        public virtual void MiddleDblClick()
        {
            // Each call allocates a new EventArgs with no data, so nothing can travel back to the
            // control; the other argument-free callbacks below do the same.
            EventArgs e = new EventArgs();
            parent.RaiseOnMiddleDblClick(parent, e);
        }

        public virtual void MiddleClick()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnMiddleClick(parent, e);
        }

        public virtual void RightDblClick()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnRightDblClick(parent, e);
        }

        public virtual void RightClick()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnRightClick(parent, e);
        }

        public virtual void ArrowMouseUp(ref short button, ref short shift, ref float x, ref float y)
        {
            // The arrow mouse callbacks use the same four-value round trip as MouseUp and
            // MouseDown, through their own event types and raise methods.
            __SonicClickPro_ArrowMouseUpEvent arrowMouseUpEvent = new __SonicClickPro_ArrowMouseUpEvent(button, shift, x, y);
            parent.RaiseOnArrowMouseUp(parent, arrowMouseUpEvent);
            button = arrowMouseUpEvent.button;
            shift = arrowMouseUpEvent.shift;
            x = arrowMouseUpEvent.x;
            y = arrowMouseUpEvent.y;
        }

        public virtual void ArrowMouseDown(ref short button, ref short shift, ref float x, ref float y)
        {
            __SonicClickPro_ArrowMouseDownEvent arrowMouseDownEvent = new __SonicClickPro_ArrowMouseDownEvent(button, shift, x, y);
            parent.RaiseOnArrowMouseDown(parent, arrowMouseDownEvent);
            button = arrowMouseDownEvent.button;
            shift = arrowMouseDownEvent.shift;
            x = arrowMouseDownEvent.x;
            y = arrowMouseDownEvent.y;
        }

        public virtual void MouseOut()
        {
            // MouseOut and MouseIn carry no position, so handlers learn only that the transition
            // happened.
            EventArgs e = new EventArgs();
            parent.RaiseOnMouseOut(parent, e);
        }

        public virtual void MouseIn()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnMouseIn(parent, e);
        }

        public virtual void MouseUp(ref short button, ref short shift, ref float x, ref float y)
        {
            // The button, shift and float coordinates are returned in the order they were passed,
            // so a handler can change the values the control goes on to use.
            __SonicClickPro_MouseUpEvent mouseUpEvent = new __SonicClickPro_MouseUpEvent(button, shift, x, y);
            parent.RaiseOnMouseUpEvent(parent, mouseUpEvent);
            button = mouseUpEvent.button;
            shift = mouseUpEvent.shift;
            x = mouseUpEvent.x;
            y = mouseUpEvent.y;
        }

        public virtual void MouseMove(ref short button, ref short shift, ref float x, ref float y)
        {
            __SonicClickPro_MouseMoveEvent mouseMoveEvent = new __SonicClickPro_MouseMoveEvent(button, shift, x, y);
            parent.RaiseOnMouseMoveEvent(parent, mouseMoveEvent);
            button = mouseMoveEvent.button;
            shift = mouseMoveEvent.shift;
            x = mouseMoveEvent.x;
            y = mouseMoveEvent.y;
        }

        public virtual void MouseDown(ref short button, ref short shift, ref float x, ref float y)
        {
            __SonicClickPro_MouseDownEvent mouseDownEvent = new __SonicClickPro_MouseDownEvent(button, shift, x, y);
            parent.RaiseOnMouseDownEvent(parent, mouseDownEvent);
            button = mouseDownEvent.button;
            shift = mouseDownEvent.shift;
            x = mouseDownEvent.x;
            y = mouseDownEvent.y;
        }

        public virtual void KeyUp(ref short keyCode, ref short shift)
        {
            // The key code and shift value are returned after the handlers run; a handler that
            // alters the key code changes what the control receives.
            __SonicClickPro_KeyUpEvent keyUpEvent = new __SonicClickPro_KeyUpEvent(keyCode, shift);
            parent.RaiseOnKeyUpEvent(parent, keyUpEvent);
            keyCode = keyUpEvent.keyCode;
            shift = keyUpEvent.shift;
        }

        public virtual void KeyPress(ref short keyAscii)
        {
            // Only the single keyAscii value makes the round trip, and whatever a handler stores
            // in it is written back to the control's argument.
            __SonicClickPro_KeyPressEvent keyPressEvent = new __SonicClickPro_KeyPressEvent(keyAscii);
            parent.RaiseOnKeyPressEvent(parent, keyPressEvent);
            keyAscii = keyPressEvent.keyAscii;
        }

        public virtual void KeyDown(ref short keyCode, ref short shift)
        {
            __SonicClickPro_KeyDownEvent keyDownEvent = new __SonicClickPro_KeyDownEvent(keyCode, shift);
            parent.RaiseOnKeyDownEvent(parent, keyDownEvent);
            keyCode = keyDownEvent.keyCode;
            shift = keyDownEvent.shift;
        }

        public virtual void DblClick()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnDblClick(parent, e);
        }

        public virtual void Click()
        {
            // Click goes through RaiseOnClickEvent, while DblClick above uses RaiseOnDblClick;
            // both pass an empty EventArgs.
            EventArgs e = new EventArgs();
            parent.RaiseOnClickEvent(parent, e);
        }
    }
}
