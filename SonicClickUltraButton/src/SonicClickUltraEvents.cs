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
    public enum ButtonStatesSC { normal, selected, clicked }

    /// <summary>The control's source interface; each sink helper handed to Advise implements it.</summary>
    [Guid("46b5550e-e61a-47bf-bdad-9a09e9d15638"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __SonicClickUltra
    {
        void OLEStartDrag(ref VBRUN.DataObject a, ref int b);
        void OLESetData(ref VBRUN.DataObject a, ref short b);
        void OLEGiveFeedback(ref int a, ref bool b);
        void OLEDragOver(ref VBRUN.DataObject a, ref int b, ref short c, ref short d, ref float e, ref float f, ref short g);
        void OLEDragDrop(ref VBRUN.DataObject a, ref int b, ref short c, ref short d, ref float e, ref float f);
        void OLECompleteDrag(ref int a);
        void DrawAfterFinalRender(ref int a, ref int b, ref int c, ref int d, ref int e, ref int f, ref int g, ref int h, ref int i, ref ButtonStatesSC j);
        void DrawBeforeFinalRender(ref int a, ref int b, ref int c, ref int d, ref int e, ref int f, ref int g, ref int h, ref int i, ref ButtonStatesSC j);
        void DrawAfterIcon(ref int a, ref int b, ref int c, ref int d, ref int e, ref int f, ref int g, ref int h, ref int i, ref ButtonStatesSC j);
        void DrawBeforeIcon(ref int a, ref int b, ref int c, ref int d, ref int e, ref int f, ref int g, ref int h, ref int i, ref ButtonStatesSC j);
        void DrawBeforeBorder(ref int a, ref int b, ref int c, ref int d, ref int e, ref ButtonStatesSC f);
        void BeforeDraw(ref int a, ref int b, ref int c, ref int d, ref int e, ref ButtonStatesSC f);
        void MouseWheel(ref bool a, ref short b, ref short c, ref int d, ref int e);
        void MiddleDblClick();
        void MiddleClick();
        void RightDblClick();
        void RightClick();
        void ArrowMouseUp(ref short a, ref short b, ref float c, ref float d);
        void ArrowMouseDown(ref short a, ref short b, ref float c, ref float d);
        void MouseOut();
        void MouseIn();
        void MouseUp(ref short a, ref short b, ref float c, ref float d);
        void MouseMove(ref short a, ref short b, ref float c, ref float d);
        void MouseDown(ref short a, ref short b, ref float c, ref float d);
        void KeyUp(ref short a, ref short b);
        void KeyPress(ref short a);
        void KeyDown(ref short a, ref short b);
        void DblClick();
        void Click();
    }

    public delegate void __SonicClickUltra_OLEStartDragEventHandler(ref VBRUN.DataObject a, ref int b);
    public delegate void __SonicClickUltra_OLESetDataEventHandler(ref VBRUN.DataObject a, ref short b);
    public delegate void __SonicClickUltra_OLEGiveFeedbackEventHandler(ref int a, ref bool b);
    public delegate void __SonicClickUltra_OLEDragOverEventHandler(ref VBRUN.DataObject a, ref int b, ref short c, ref short d, ref float e, ref float f, ref short g);
    public delegate void __SonicClickUltra_OLEDragDropEventHandler(ref VBRUN.DataObject a, ref int b, ref short c, ref short d, ref float e, ref float f);
    public delegate void __SonicClickUltra_OLECompleteDragEventHandler(ref int a);
    public delegate void __SonicClickUltra_DrawAfterFinalRenderEventHandler(ref int a, ref int b, ref int c, ref int d, ref int e, ref int f, ref int g, ref int h, ref int i, ref ButtonStatesSC j);
    public delegate void __SonicClickUltra_DrawBeforeFinalRenderEventHandler(ref int a, ref int b, ref int c, ref int d, ref int e, ref int f, ref int g, ref int h, ref int i, ref ButtonStatesSC j);
    public delegate void __SonicClickUltra_DrawAfterIconEventHandler(ref int a, ref int b, ref int c, ref int d, ref int e, ref int f, ref int g, ref int h, ref int i, ref ButtonStatesSC j);
    public delegate void __SonicClickUltra_DrawBeforeIconEventHandler(ref int a, ref int b, ref int c, ref int d, ref int e, ref int f, ref int g, ref int h, ref int i, ref ButtonStatesSC j);
    public delegate void __SonicClickUltra_DrawBeforeBorderEventHandler(ref int a, ref int b, ref int c, ref int d, ref int e, ref ButtonStatesSC f);
    public delegate void __SonicClickUltra_BeforeDrawEventHandler(ref int a, ref int b, ref int c, ref int d, ref int e, ref ButtonStatesSC f);
    public delegate void __SonicClickUltra_MouseWheelEventHandler(ref bool a, ref short b, ref short c, ref int d, ref int e);
    public delegate void __SonicClickUltra_MiddleDblClickEventHandler();
    public delegate void __SonicClickUltra_MiddleClickEventHandler();
    public delegate void __SonicClickUltra_RightDblClickEventHandler();
    public delegate void __SonicClickUltra_RightClickEventHandler();
    public delegate void __SonicClickUltra_ArrowMouseUpEventHandler(ref short a, ref short b, ref float c, ref float d);
    public delegate void __SonicClickUltra_ArrowMouseDownEventHandler(ref short a, ref short b, ref float c, ref float d);
    public delegate void __SonicClickUltra_MouseOutEventHandler();
    public delegate void __SonicClickUltra_MouseInEventHandler();
    public delegate void __SonicClickUltra_MouseUpEventHandler(ref short a, ref short b, ref float c, ref float d);
    public delegate void __SonicClickUltra_MouseMoveEventHandler(ref short a, ref short b, ref float c, ref float d);
    public delegate void __SonicClickUltra_MouseDownEventHandler(ref short a, ref short b, ref float c, ref float d);
    public delegate void __SonicClickUltra_KeyUpEventHandler(ref short a, ref short b);
    public delegate void __SonicClickUltra_KeyPressEventHandler(ref short a);
    public delegate void __SonicClickUltra_KeyDownEventHandler(ref short a, ref short b);
    public delegate void __SonicClickUltra_DblClickEventHandler();
    public delegate void __SonicClickUltra_ClickEventHandler();

    /// <summary>The control's events; the attribute tells the runtime which provider serves them.</summary>
    [ComEventInterface(typeof(__SonicClickUltra), typeof(__SonicClickUltra_EventProvider))]
    public interface __SonicClickUltra_Event
    {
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
        private UCOMIConnectionPoint m_ConnectionPoint;
        private ArrayList m_aEventSinkHelpers;

        /// <summary>
        /// Unadvises every helper still listed and releases the connection point, as the last
        /// remove_ would; Dispose calls it.
        /// </summary>
        public void Finalize()
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null) return;
                foreach (__SonicClickUltra_SinkHelper helper in m_aEventSinkHelpers)
                {
                    m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                }
                Marshal.ReleaseComObject(m_ConnectionPoint);
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
    }
}
