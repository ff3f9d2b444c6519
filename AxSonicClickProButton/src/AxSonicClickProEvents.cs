/*
 * The event objects and delegates of the button control's events that carry arguments. The
 * multicaster builds one event object from a callback's arguments, the wrapper raises it, and the
 * multicaster then writes the public fields back into the callback's ref arguments, so a field a
 * handler changes is what the control sees.
 */
namespace AxSonicClickProButton
{
    using SonicClickProButton;
    using VBRUN;

    /// <summary>
    /// Holds a drag start's two values in public, writable fields. Because it is a class, every
    /// handler on one invocation list gets the same instance, so a change made by an earlier
    /// handler is seen by later handlers and by whoever reads the fields after raising.
    /// </summary>
    public class __SonicClickPro_OLEStartDragEvent
    {
        public DataObject data;
        public int allowedEffects;

        /// <summary>
        /// Copies each argument into the field of the same name without checks. A null data is
        /// stored as null, and allowedEffects keeps any int, including a negative one.
        /// </summary>
        public __SonicClickPro_OLEStartDragEvent(DataObject data, int allowedEffects)
        {
            this.data = data;
            this.allowedEffects = allowedEffects;
        }
    }

    /// <summary>
    /// The sender is typed as object, so a handler must cast it to reach the control that raised
    /// the event.
    /// </summary>
    public delegate void __SonicClickPro_OLEStartDragEventHandler(object sender, __SonicClickPro_OLEStartDragEvent e);

    /// <summary>
    /// Has the same shape as the drag-start object except that the second value is a short. A
    /// caller holding an int must narrow it explicitly before calling this constructor.
    /// </summary>
    public class __SonicClickPro_OLESetDataEvent
    {
        public DataObject data;
        public short dataFormat;

        /// <summary>
        /// As with every constructor here, the argument order matches the field order, and nothing
        /// is validated or defaulted.
        /// </summary>
        public __SonicClickPro_OLESetDataEvent(DataObject data, short dataFormat)
        {
            this.data = data;
            this.dataFormat = dataFormat;
        }
    }

    public delegate void __SonicClickPro_OLESetDataEventHandler(object sender, __SonicClickPro_OLESetDataEvent e);

    /// <summary>
    /// Carries only value-type fields, so the constructor stores copies of its arguments. Assigning
    /// effect or defaultCursors changes only this object, and the caller sees the change only by
    /// reading the fields back afterwards.
    /// </summary>
    public class __SonicClickPro_OLEGiveFeedbackEvent
    {
        public int effect;
        public bool defaultCursors;

        public __SonicClickPro_OLEGiveFeedbackEvent(int effect, bool defaultCursors)
        {
            this.effect = effect;
            this.defaultCursors = defaultCursors;
        }
    }

    public delegate void __SonicClickPro_OLEGiveFeedbackEventHandler(object sender, __SonicClickPro_OLEGiveFeedbackEvent e);

    /// <summary>
    /// Takes seven values in the order data, effect, button, shift, x, y, state. Button, shift and
    /// state are all short, and x and y are both float, so swapping two same-typed arguments at a
    /// call site compiles and silently mixes the values.
    /// </summary>
    public class __SonicClickPro_OLEDragOverEvent
    {
        public DataObject data;
        public int effect;
        public short button;
        public short shift;
        public float x;
        public float y;
        public short state;

        public __SonicClickPro_OLEDragOverEvent(DataObject data, int effect, short button, short shift, float x, float y, short state)
        {
            this.data = data;
            this.effect = effect;
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
            this.state = state;
        }
    }

    public delegate void __SonicClickPro_OLEDragOverEventHandler(object sender, __SonicClickPro_OLEDragOverEvent e);

    /// <summary>
    /// Holds the first six fields of the drag-over object but not state. The two types share no
    /// base type, so code written against one cannot accept the other.
    /// </summary>
    public class __SonicClickPro_OLEDragDropEvent
    {
        public DataObject data;
        public int effect;
        public short button;
        public short shift;
        public float x;
        public float y;

        public __SonicClickPro_OLEDragDropEvent(DataObject data, int effect, short button, short shift, float x, float y)
        {
            this.data = data;
            this.effect = effect;
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    public delegate void __SonicClickPro_OLEDragDropEventHandler(object sender, __SonicClickPro_OLEDragDropEvent e);

    /// <summary>
    /// Holds a single field. Constructing it with effect 1 leaves effect at 1 until a handler
    /// assigns a new value.
    /// </summary>
    public class __SonicClickPro_OLECompleteDragEvent
    {
        public int effect;

        public __SonicClickPro_OLECompleteDragEvent(int effect)
        {
            this.effect = effect;
        }
    }

    public delegate void __SonicClickPro_OLECompleteDragEventHandler(object sender, __SonicClickPro_OLECompleteDragEvent e);

    /// <summary>
    /// One of four draw-stage objects with identical fields and constructor signatures. Each is a
    /// separate class, so a handler written for one stage cannot be attached to another stage's
    /// delegate, even though the bodies would match.
    /// </summary>
    public class __SonicClickPro_DrawAfterFinalRenderEvent
    {
        public int myhDC;
        public int x;
        public int y;
        public int w;
        public int h;
        public int aL;
        public int aT;
        public int aR;
        public int aB;
        public ButtonStatesSC buttonState;

        /// <summary>
        /// After myhDC, all eight numeric parameters are int and are taken by position as x, y, w,
        /// h, aL, aT, aR, aB. For example, passing (dc, 0, 0, 80, 24, 2, 2, 78, 22, state) sets w
        /// to 80 and aR to 78. The compiler does not flag a reordering of these arguments.
        /// </summary>
        public __SonicClickPro_DrawAfterFinalRenderEvent(int myhDC, int x, int y, int w, int h, int aL, int aT, int aR, int aB, ButtonStatesSC buttonState)
        {
            this.myhDC = myhDC;
            this.x = x;
            this.y = y;
            this.w = w;
            this.h = h;
            this.aL = aL;
            this.aT = aT;
            this.aR = aR;
            this.aB = aB;
            this.buttonState = buttonState;
        }
    }

    public delegate void __SonicClickPro_DrawAfterFinalRenderEventHandler(object sender, __SonicClickPro_DrawAfterFinalRenderEvent e);

    /// <summary>
    /// Has the same layout as the after-render object, but the two types are unrelated. A field
    /// added to one does not appear in the other.
    /// </summary>
    public class __SonicClickPro_DrawBeforeFinalRenderEvent
    {
        public int myhDC;
        public int x;
        public int y;
        public int w;
        public int h;
        public int aL;
        public int aT;
        public int aR;
        public int aB;
        public ButtonStatesSC buttonState;

        /// <summary>
        /// Assigns fields in parameter order. A caller that fills these arguments from one
        /// draw-stage object into another must keep the same position for each value.
        /// </summary>
        public __SonicClickPro_DrawBeforeFinalRenderEvent(int myhDC, int x, int y, int w, int h, int aL, int aT, int aR, int aB, ButtonStatesSC buttonState)
        {
            this.myhDC = myhDC;
            this.x = x;
            this.y = y;
            this.w = w;
            this.h = h;
            this.aL = aL;
            this.aT = aT;
            this.aR = aR;
            this.aB = aB;
            this.buttonState = buttonState;
        }
    }

    public delegate void __SonicClickPro_DrawBeforeFinalRenderEventHandler(object sender, __SonicClickPro_DrawBeforeFinalRenderEvent e);

    /// <summary>
    /// Same ten-field layout as the other draw-stage objects, kept as its own type with its own
    /// delegate.
    /// </summary>
    public class __SonicClickPro_DrawAfterIconEvent
    {
        public int myhDC;
        public int x;
        public int y;
        public int w;
        public int h;
        public int aL;
        public int aT;
        public int aR;
        public int aB;
        public ButtonStatesSC buttonState;

        public __SonicClickPro_DrawAfterIconEvent(int myhDC, int x, int y, int w, int h, int aL, int aT, int aR, int aB, ButtonStatesSC buttonState)
        {
            this.myhDC = myhDC;
            this.x = x;
            this.y = y;
            this.w = w;
            this.h = h;
            this.aL = aL;
            this.aT = aT;
            this.aR = aR;
            this.aB = aB;
            this.buttonState = buttonState;
        }
    }

    public delegate void __SonicClickPro_DrawAfterIconEventHandler(object sender, __SonicClickPro_DrawAfterIconEvent e);

    /// <summary>
    /// Same ten-field layout again. Handlers for this stage and the after-icon stage take different
    /// parameter types, even though the fields are the same.
    /// </summary>
    public class __SonicClickPro_DrawBeforeIconEvent
    {
        public int myhDC;
        public int x;
        public int y;
        public int w;
        public int h;
        public int aL;
        public int aT;
        public int aR;
        public int aB;
        public ButtonStatesSC buttonState;

        public __SonicClickPro_DrawBeforeIconEvent(int myhDC, int x, int y, int w, int h, int aL, int aT, int aR, int aB, ButtonStatesSC buttonState)
        {
            this.myhDC = myhDC;
            this.x = x;
            this.y = y;
            this.w = w;
            this.h = h;
            this.aL = aL;
            this.aT = aT;
            this.aR = aR;
            this.aB = aB;
            this.buttonState = buttonState;
        }
    }

    public delegate void __SonicClickPro_DrawBeforeIconEventHandler(object sender, __SonicClickPro_DrawBeforeIconEvent e);

    /// <summary>
    /// Uses the draw-stage layout without aL, aT, aR and aB. It has the same shape as the
    /// before-draw object but is a distinct type.
    /// </summary>
    public class __SonicClickPro_DrawBeforeBorderEvent
    {
        public int myhDC;
        public int x;
        public int y;
        public int w;
        public int h;
        public ButtonStatesSC buttonState;

        /// <summary>
        /// Takes six arguments, and the four int coordinates again follow the x, y, w, h order.
        /// </summary>
        public __SonicClickPro_DrawBeforeBorderEvent(int myhDC, int x, int y, int w, int h, ButtonStatesSC buttonState)
        {
            this.myhDC = myhDC;
            this.x = x;
            this.y = y;
            this.w = w;
            this.h = h;
            this.buttonState = buttonState;
        }
    }

    public delegate void __SonicClickPro_DrawBeforeBorderEventHandler(object sender, __SonicClickPro_DrawBeforeBorderEvent e);

    /// <summary>
    /// Holds the same six fields as the before-border object. The type is separate, so the two
    /// cannot stand in for each other.
    /// </summary>
    public class __SonicClickPro_BeforeDrawEvent
    {
        public int myhDC;
        public int x;
        public int y;
        public int w;
        public int h;
        public ButtonStatesSC buttonState;

        public __SonicClickPro_BeforeDrawEvent(int myhDC, int x, int y, int w, int h, ButtonStatesSC buttonState)
        {
            this.myhDC = myhDC;
            this.x = x;
            this.y = y;
            this.w = w;
            this.h = h;
            this.buttonState = buttonState;
        }
    }

    public delegate void __SonicClickPro_BeforeDrawEventHandler(object sender, __SonicClickPro_BeforeDrawEvent e);

    /// <summary>
    /// Unlike the other mouse objects, x and y here are int rather than float. The wheel direction
    /// is a single bool, so only two directions can be carried.
    /// </summary>
    public class __SonicClickPro_MouseWheelEvent
    {
        public bool wheelUp;
        public short button;
        public short shift;
        public int x;
        public int y;

        /// <summary>
        /// Takes wheelUp first and the coordinates last. This differs from the other mouse
        /// constructors, which begin with button.
        /// </summary>
        public __SonicClickPro_MouseWheelEvent(bool wheelUp, short button, short shift, int x, int y)
        {
            this.wheelUp = wheelUp;
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    public delegate void __SonicClickPro_MouseWheelEventHandler(object sender, __SonicClickPro_MouseWheelEvent e);

    /// <summary>
    /// This object and the arrow-down, mouse-up, mouse-move and mouse-down objects all hold button,
    /// shift, x and y, with x and y as float.
    /// </summary>
    public class __SonicClickPro_ArrowMouseUpEvent
    {
        public short button;
        public short shift;
        public float x;
        public float y;

        /// <summary>
        /// For example, passing (1, 0, 12.5f, 40f) gives button 1, shift 0, x 12.5 and y 40. The
        /// float fields keep the fractional part that the wheel object's int coordinates cannot
        /// hold.
        /// </summary>
        public __SonicClickPro_ArrowMouseUpEvent(short button, short shift, float x, float y)
        {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    public delegate void __SonicClickPro_ArrowMouseUpEventHandler(object sender, __SonicClickPro_ArrowMouseUpEvent e);

    public class __SonicClickPro_ArrowMouseDownEvent
    {
        public short button;
        public short shift;
        public float x;
        public float y;

        public __SonicClickPro_ArrowMouseDownEvent(short button, short shift, float x, float y)
        {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    public delegate void __SonicClickPro_ArrowMouseDownEventHandler(object sender, __SonicClickPro_ArrowMouseDownEvent e);

    public class __SonicClickPro_MouseUpEvent
    {
        public short button;
        public short shift;
        public float x;
        public float y;

        /// <summary>
        /// Stores the four arguments as given. A handler may overwrite any of them, and later
        /// readers see the new values.
        /// </summary>
        public __SonicClickPro_MouseUpEvent(short button, short shift, float x, float y)
        {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    public delegate void __SonicClickPro_MouseUpEventHandler(object sender, __SonicClickPro_MouseUpEvent e);

    public class __SonicClickPro_MouseMoveEvent
    {
        public short button;
        public short shift;
        public float x;
        public float y;

        public __SonicClickPro_MouseMoveEvent(short button, short shift, float x, float y)
        {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    public delegate void __SonicClickPro_MouseMoveEventHandler(object sender, __SonicClickPro_MouseMoveEvent e);

    public class __SonicClickPro_MouseDownEvent
    {
        public short button;
        public short shift;
        public float x;
        public float y;

        public __SonicClickPro_MouseDownEvent(short button, short shift, float x, float y)
        {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    public delegate void __SonicClickPro_MouseDownEventHandler(object sender, __SonicClickPro_MouseDownEvent e);

    /// <summary>
    /// The key-up and key-down objects hold the same two short fields. The key-press object holds
    /// only keyAscii.
    /// </summary>
    public class __SonicClickPro_KeyUpEvent
    {
        public short keyCode;
        public short shift;

        public __SonicClickPro_KeyUpEvent(short keyCode, short shift)
        {
            this.keyCode = keyCode;
            this.shift = shift;
        }
    }

    public delegate void __SonicClickPro_KeyUpEventHandler(object sender, __SonicClickPro_KeyUpEvent e);

    public class __SonicClickPro_KeyPressEvent
    {
        public short keyAscii;

        /// <summary>
        /// For example, constructing with 65 sets keyAscii to 65. If a handler then assigns 0, the
        /// field reads 0 for everyone holding this instance.
        /// </summary>
        public __SonicClickPro_KeyPressEvent(short keyAscii)
        {
            this.keyAscii = keyAscii;
        }
    }

    public delegate void __SonicClickPro_KeyPressEventHandler(object sender, __SonicClickPro_KeyPressEvent e);

    public class __SonicClickPro_KeyDownEvent
    {
        public short keyCode;
        public short shift;

        public __SonicClickPro_KeyDownEvent(short keyCode, short shift)
        {
            this.keyCode = keyCode;
            this.shift = shift;
        }
    }

    /// <summary>
    /// The handler receives the mutable object itself. When several handlers are attached, reading
    /// e.keyCode after the invocation returns the last value written, by whichever handler ran
    /// last.
    /// </summary>
    public delegate void __SonicClickPro_KeyDownEventHandler(object sender, __SonicClickPro_KeyDownEvent e);
}
