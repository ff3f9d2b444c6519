/*
 * Stand-in for the second button control (outside code that this machine lacks): the first
 * control's stand-in, implementing _SonicClickUltra and serving the __SonicClickUltra source
 * interface. Its connection point is handed out as a COM object, as COM would, so the event
 * provider's Marshal.ReleaseComObject works as on Windows.
 */
namespace SonicClickUltraButton
{
    using System;
    using System.Runtime.InteropServices;

    #pragma warning disable 618 // UCOMIConnectionPoint, as the SonicClickUltraButton interop uses it

    public class SonicClickUltra : SonicClickProButton.SonicClickPro, _SonicClickUltra
    {
        public SonicClickUltra() : base(typeof(__SonicClickUltra).GUID)
        {
        }

        public override void FindConnectionPoint(ref Guid riid, out UCOMIConnectionPoint ppCP)
        {
            base.FindConnectionPoint(ref riid, out ppCP);
            IntPtr unknown = Marshal.GetComInterfaceForObject(ppCP, typeof(UCOMIConnectionPoint));
            try
            {
                ppCP = (UCOMIConnectionPoint)Marshal.GetTypedObjectForIUnknown(unknown, typeof(ComObject));
            }
            finally
            {
                Marshal.Release(unknown);
            }
        }

        // The interface's gap slots stand for members of the type library that nobody calls. C# leaves
        // them out, but Mono sets up the interface only when a virtual method of each name is there.
        public virtual void _VtblGap7_482()
        {
        }

        public virtual void _VtblGap582()
        {
        }

        public virtual void _VtblGap605()
        {
        }

        public virtual void _VtblGap608()
        {
        }

        public virtual void _VtblGap611()
        {
        }

        public virtual void _VtblGap646()
        {
        }

        /// <summary>The runtime wrapper class that a COM object handed to managed code gets.</summary>
        [ComImport, Guid("1187f93e-e97b-4884-9e57-7ec12870d071")]
        private class ComObject
        {
        }
    }
}
