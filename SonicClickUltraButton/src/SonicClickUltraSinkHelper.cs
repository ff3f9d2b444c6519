/*
 * Holds the COM interface _SonicClickUltra for calls into the control and the sink helper that
 * receives the control's outgoing calls. Calls through a ComImport dual interface bind by vtable
 * slot, so the SpecialName placeholders at its head hold slots this code never calls and push
 * SaveButtonTheme and the methods after it onto later slots. __SonicClickUltra_SinkHelper
 * implements __SonicClickUltra with one internal delegate field per method plus a cookie, both set
 * by code inside the assembly. Each incoming call goes to the matching delegate, or does nothing
 * while that field is null.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace SonicClickUltraButton {
        /*順序と関数名、引数の型、引数は特に合ってないといけない*/ 
        [ComImport, Guid("96B51F09-3CE1-4E12-AADF-5CCBD156C91C"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FHidden)]
        public interface _SonicClickUltra {
            /// <summary>
            /// Each SpecialName placeholder stands for vtable slots this interface doesn't call;
            /// removing or reordering one shifts every method below onto a different slot, so a
            /// call would reach the wrong native method.
            /// </summary>
            [SpecialName]			
            void _VtblGap7_482();			
            [SpecialName]			
            void _VtblGap582					();			
            [SpecialName]			
            void _VtblGap605					();			
            [SpecialName]			
            void _VtblGap608					();			
            [SpecialName]			
            void _VtblGap611					();			
            [SpecialName]			
            void _VtblGap646					();

            /// <summary>
            /// DispId matters to late-bound calls and slot position matters to vtable calls, so
            /// both have to agree with the COM object's own definition of this interface.
            /// </summary>
            [DispId(1610809435), MethodImpl(MethodImplOptions.InternalCall)]			
            [return: MarshalAs(UnmanagedType.BStr)]			
            string SaveButtonTheme				([In, MarshalAs(UnmanagedType.BStr), Optional]string FileName);			
            [DispId(1610809436), MethodImpl(MethodImplOptions.InternalCall)]			
            void LoadButtonTheme				([In, MarshalAs(UnmanagedType.BStr), Optional]string FileName, [In, MarshalAs(UnmanagedType.BStr), Optional]string ThemeString);			
            /// <summary>
            /// UnmanagedType.Struct makes the returned object a VARIANT on the native side, and
            /// LoadButtonSettings takes its ButtonSettings argument as a VARIANT in the same way.
            /// </summary>
            [DispId(1610809437), MethodImpl(MethodImplOptions.InternalCall)]			
            [return: MarshalAs(UnmanagedType.Struct)]			
            object SaveButtonSettings			([In, MarshalAs(UnmanagedType.BStr), Optional]string FileName);			
            [DispId(1610809438), MethodImpl(MethodImplOptions.InternalCall)]			
            void LoadButtonSettings				([In, MarshalAs(UnmanagedType.BStr), Optional]string FileName, [In, MarshalAs(UnmanagedType.Struct), Optional]
            object ButtonSettings);			
            [DispId(1610809465), MethodImpl(MethodImplOptions.InternalCall)]			
            void Refresh						();			
            [DispId(1610809488), MethodImpl(MethodImplOptions.InternalCall)]			
            void OLEDrag						();			
            /// <summary>
            /// A C# caller that leaves ThemeNo out passes -1; the BSTR result is turned into a
            /// managed string, and the marshaler frees the native copy.
            /// </summary>
            [DispId(1610809489), MethodImpl(MethodImplOptions.InternalCall)]			
            [return: MarshalAs(UnmanagedType.BStr)]			
            string ThemeName					([In]int ThemeNo = -1);		
        };

        /// <summary>
        /// ClassInterfaceType.None stops the runtime from generating a class interface, so COM sees
        /// the helper only through the interfaces it implements, here __SonicClickUltra.
        /// </summary>
        [ClassInterface(ClassInterfaceType.None)]		
        public sealed class __SonicClickUltra_SinkHelper : __SonicClickUltra			
        {			
            /// <summary>
            /// Stays 0 from the constructor until it is set; Finalize passes it to Unadvise, so it
            /// must hold the cookie that Advise returned for this very helper.
            /// </summary>
            internal int m_dwCookie;			
            /// <summary>
            /// One field per event, in source interface order; null means no listener, and the
            /// matching method below then returns without doing anything. If a field holds a
            /// combined delegate, Invoke calls each handler in turn, and because the arguments are
            /// ref, each handler sees the values the previous one left.
            /// </summary>
            internal SonicClickUltraButton.__SonicClickUltra_OLEStartDragEventHandler m_OLEStartDragDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_OLESetDataEventHandler m_OLESetDataDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_OLEGiveFeedbackEventHandler m_OLEGiveFeedbackDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_OLEDragOverEventHandler m_OLEDragOverDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_OLEDragDropEventHandler m_OLEDragDropDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_OLECompleteDragEventHandler m_OLECompleteDragDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_DrawAfterFinalRenderEventHandler m_DrawAfterFinalRenderDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_DrawBeforeFinalRenderEventHandler m_DrawBeforeFinalRenderDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_DrawAfterIconEventHandler m_DrawAfterIconDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_DrawBeforeIconEventHandler m_DrawBeforeIconDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_DrawBeforeBorderEventHandler m_DrawBeforeBorderDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_BeforeDrawEventHandler m_BeforeDrawDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_MouseWheelEventHandler m_MouseWheelDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_MiddleDblClickEventHandler m_MiddleDblClickDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_MiddleClickEventHandler m_MiddleClickDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_RightDblClickEventHandler m_RightDblClickDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_RightClickEventHandler m_RightClickDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_ArrowMouseUpEventHandler m_ArrowMouseUpDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_ArrowMouseDownEventHandler m_ArrowMouseDownDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_MouseOutEventHandler m_MouseOutDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_MouseInEventHandler m_MouseInDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_MouseUpEventHandler m_MouseUpDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_MouseMoveEventHandler m_MouseMoveDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_MouseDownEventHandler m_MouseDownDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_KeyUpEventHandler m_KeyUpDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_KeyPressEventHandler m_KeyPressDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_KeyDownEventHandler m_KeyDownDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_DblClickEventHandler m_DblClickDelegate;			
            internal SonicClickUltraButton.__SonicClickUltra_ClickEventHandler m_ClickDelegate;			
            /// <summary>
            /// Invoke passes data and allowedEffects by ref, so whatever the handler assigns is
            /// what the control reads after the call; with no handler, both come back unchanged.
            /// </summary>
            public void OLEStartDrag(ref VBRUN.DataObject data, ref int allowedEffects) {				
                if(m_OLEStartDragDelegate != null)					
                m_OLEStartDragDelegate.Invoke(ref data, ref allowedEffects);				
                return;				
            }			
            public void OLESetData(ref VBRUN.DataObject data, ref short dataFormat) {				
                if(m_OLESetDataDelegate != null)					
                m_OLESetDataDelegate.Invoke(ref data, ref dataFormat);				
                return;				
            }			
            public void OLEGiveFeedback(ref int effect, ref bool defaultCursors) {				
                if(m_OLEGiveFeedbackDelegate != null)					
                m_OLEGiveFeedbackDelegate.Invoke(ref effect, ref defaultCursors);				
                return;				
            }			
            /// <summary>
            /// All seven arguments pass through by ref in their declared order; a handler that
            /// changes effect also changes the caller's variable.
            /// </summary>
            public void OLEDragOver(ref VBRUN.DataObject data, ref int effect, ref short button, ref short shift, ref float x, ref float y, ref short state) {				
                if(m_OLEDragOverDelegate != null)					
                m_OLEDragOverDelegate.Invoke(ref data, ref effect, ref button, ref shift, ref x, ref y, ref state);				
                return;				
            }			
            public void OLEDragDrop(ref VBRUN.DataObject data, ref int effect, ref short button, ref short shift, ref float x, ref float y) {				
                if(m_OLEDragDropDelegate != null)					
                m_OLEDragDropDelegate.Invoke(ref data, ref effect, ref button, ref shift, ref x, ref y);				
                return;				
            }			
            public void OLECompleteDrag(ref int effect) {				
                if(m_OLECompleteDragDelegate != null)					
                m_OLECompleteDragDelegate.Invoke(ref effect);				
                return;				
            }			
            /// <summary>
            /// The ten values are forwarded in order and unchanged. Swapping two int parameters in
            /// the interface but not in the delegate still compiles, and the values then arrive
            /// under the wrong names, for example x read as y.
            /// </summary>
            public void DrawAfterFinalRender(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState) {				
                if(m_DrawAfterFinalRenderDelegate != null)					
                m_DrawAfterFinalRenderDelegate.Invoke(ref myhDC, ref x, ref y, ref w, ref h, ref aL, ref aT, ref aR, ref aB, ref buttonState);				
                return;				
            }			
            public void DrawBeforeFinalRender(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState) {				
                if(m_DrawBeforeFinalRenderDelegate != null)					
                m_DrawBeforeFinalRenderDelegate.Invoke(ref myhDC, ref x, ref y, ref w, ref h, ref aL, ref aT, ref aR, ref aB, ref buttonState);				
                return;				
            }			
            public void DrawAfterIcon(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState) {				
                if(m_DrawAfterIconDelegate != null)					
                m_DrawAfterIconDelegate.Invoke(ref myhDC, ref x, ref y, ref w, ref h, ref aL, ref aT, ref aR, ref aB, ref buttonState);				
                return;				
            }			
            public void DrawBeforeIcon(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState) {				
                if(m_DrawBeforeIconDelegate != null)					
                m_DrawBeforeIconDelegate.Invoke(ref myhDC, ref x, ref y, ref w, ref h, ref aL, ref aT, ref aR, ref aB, ref buttonState);				
                return;				
            }			
            /// <summary>
            /// DrawBeforeBorder and BeforeDraw forward only six values; the aL, aT, aR and aB of
            /// the other four draw methods are not part of these calls.
            /// </summary>
            public void DrawBeforeBorder(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref ButtonStatesSC buttonState) {				
                if(m_DrawBeforeBorderDelegate != null)					
                m_DrawBeforeBorderDelegate.Invoke(ref myhDC, ref x, ref y, ref w, ref h, ref buttonState);				
                return;				
            }			
            public void BeforeDraw(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref ButtonStatesSC buttonState) {				
                if(m_BeforeDrawDelegate != null)					
                m_BeforeDrawDelegate.Invoke(ref myhDC, ref x, ref y, ref w, ref h, ref buttonState);				
                return;				
            }			
            /// <summary>
            /// Coordinates arrive as int here, unlike the float x and y of the other mouse methods.
            /// </summary>
            public void MouseWheel(ref bool wheelUp, ref short button, ref short shift, ref int x, ref int y) {				
                if(m_MouseWheelDelegate != null)					
                m_MouseWheelDelegate.Invoke(ref wheelUp, ref button, ref shift, ref x, ref y);				
                return;				
            }			
            public void MiddleDblClick() {				
                if(m_MiddleDblClickDelegate != null)					
                m_MiddleDblClickDelegate.Invoke();				
                return;				
            }			
            public void MiddleClick() {				
                if(m_MiddleClickDelegate != null)					
                m_MiddleClickDelegate.Invoke();				
                return;				
            }			
            public void RightDblClick() {				
                if(m_RightDblClickDelegate != null)					
                m_RightDblClickDelegate.Invoke();				
                return;				
            }			
            public void RightClick() {				
                if(m_RightClickDelegate != null)					
                m_RightClickDelegate.Invoke();				
                return;				
            }			
            public void ArrowMouseUp(ref short button, ref short shift, ref float x, ref float y) {				
                if(m_ArrowMouseUpDelegate != null)					
                m_ArrowMouseUpDelegate.Invoke(ref button, ref shift, ref x, ref y);				
                return;				
            }			
            public void ArrowMouseDown(ref short button, ref short shift, ref float x, ref float y) {				
                if(m_ArrowMouseDownDelegate != null)					
                m_ArrowMouseDownDelegate.Invoke(ref button, ref shift, ref x, ref y);				
                return;				
            }			
            /// <summary>
            /// MouseOut and MouseIn carry no position or button, so a handler that needs one has to
            /// keep the last values it got from MouseMove.
            /// </summary>
            public void MouseOut() {				
                if(m_MouseOutDelegate != null)					
                m_MouseOutDelegate.Invoke();				
                return;				
            }			
            public void MouseIn() {				
                if(m_MouseInDelegate != null)					
                m_MouseInDelegate.Invoke();				
                return;				
            }			
            public void MouseUp(ref short button, ref short shift, ref float x, ref float y) {				
                if(m_MouseUpDelegate != null)					
                m_MouseUpDelegate.Invoke(ref button, ref shift, ref x, ref y);				
                return;				
            }			
            public void MouseMove(ref short button, ref short shift, ref float x, ref float y) {				
                if(m_MouseMoveDelegate != null)					
                m_MouseMoveDelegate.Invoke(ref button, ref shift, ref x, ref y);				
                return;				
            }			
            public void MouseDown(ref short button, ref short shift, ref float x, ref float y) {				
                if(m_MouseDownDelegate != null)					
                m_MouseDownDelegate.Invoke(ref button, ref shift, ref x, ref y);				
                return;				
            }			
            public void KeyUp(ref short keyCode, ref short shift) {				
                if(m_KeyUpDelegate != null)					
                m_KeyUpDelegate.Invoke(ref keyCode, ref shift);				
                return;				
            }			
            /// <summary>
            /// keyAscii goes through by ref: a handler that sets it to 0, for example, makes the
            /// caller read 0 once the call returns.
            /// </summary>
            public void KeyPress(ref short keyAscii) {				
                if(m_KeyPressDelegate != null)					
                m_KeyPressDelegate.Invoke(ref keyAscii);				
                return;				
            }			
            public void KeyDown(ref short keyCode, ref short shift) {				
                if(m_KeyDownDelegate != null)					
                m_KeyDownDelegate.Invoke(ref keyCode, ref shift);				
                return;				
            }			
            public void  DblClick() {				
                if(m_DblClickDelegate != null)					
                m_DblClickDelegate.Invoke();				
                return;				
            }			
            public void  Click() {				
                if(m_ClickDelegate != null)					
                m_ClickDelegate.Invoke();				
                return;				
            }						
            /// <summary>
            /// Internal, so only code in this assembly creates helpers. A new helper has cookie 0
            /// and no delegates, which are also the default field values, so every method is a
            /// no-op until a field is set.
            /// </summary>
            internal __SonicClickUltra_SinkHelper() {
                m_dwCookie = 0;				
                m_OLEStartDragDelegate = null;				
                m_OLESetDataDelegate = null;				
                m_OLEGiveFeedbackDelegate = null;				
                m_OLEDragOverDelegate = null;				
                m_OLEDragDropDelegate = null;				
                m_OLECompleteDragDelegate = null;				
                m_DrawAfterFinalRenderDelegate = null;				
                m_DrawBeforeFinalRenderDelegate = null;				
                m_DrawAfterIconDelegate = null;				
                m_DrawBeforeIconDelegate = null;				
                m_DrawBeforeBorderDelegate = null;				
                m_BeforeDrawDelegate = null;				
                m_MouseWheelDelegate = null;				
                m_MiddleDblClickDelegate = null;				
                m_MiddleClickDelegate = null;				
                m_RightDblClickDelegate = null;				
                m_RightClickDelegate = null;				
                m_ArrowMouseUpDelegate = null;				
                m_ArrowMouseDownDelegate = null;				
                m_MouseOutDelegate = null;				
                m_MouseInDelegate = null;				
                m_MouseUpDelegate = null;				
                m_MouseMoveDelegate = null;				
                m_MouseDownDelegate = null;				
                m_KeyUpDelegate = null;				
                m_KeyPressDelegate = null;				
                m_KeyDownDelegate = null;				
                m_DblClickDelegate = null;				
                m_ClickDelegate = null;				
            }
        }	
}
