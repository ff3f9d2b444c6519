/*
 * Stand-in for the Windows Forms ActiveX host (System.Windows.Forms.AxHost), which has no ActiveX
 * to host on this machine. It sits in the wrapper's own namespace, so AxSonicClickPro binds to it
 * unchanged. On EndInit, or on handle creation when nobody called it, it creates the control
 * whose Guid is the CLSID, as COM would find it in the registry, among the loaded assemblies, and
 * hosts it as a child that fills it. Colour, font and picture conversions are real.
 */
namespace AxSonicClickProButton
{
    using System;
    using System.Collections.Generic;
    using System.ComponentModel;
    using System.Drawing;
    using System.Linq;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;
    using stdole;
    using Font = System.Drawing.Font;

    #pragma warning disable 618 // UCOMIConnectionPoint, as the SonicClickUltraButton interop uses it

    public class AxHost : Control, ISupportInitialize
    {
        private static readonly Dictionary<Guid, Type> Registry = new Dictionary<Guid, Type>();
        private readonly Guid clsid;
        private Control ocx;

        protected AxHost(string clsid)
        {
            this.clsid = new Guid(clsid);
        }

        /// <summary>Kept as given: Mono's AxHost.State holds no data.</summary>
        public System.Windows.Forms.AxHost.State OcxState { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
            if (ocx != null) return;
            ocx = (Control)Activator.CreateInstance(FindClass(clsid));
            ocx.Dock = DockStyle.Fill;
            Controls.Add(ocx);
            AttachInterfaces();
            CreateSink();
        }

        public object GetOcx()
        {
            return ocx;
        }

        protected override void OnHandleCreated(EventArgs e)
        {
            EndInit();
            base.OnHandleCreated(e);
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) DetachSink();
            base.Dispose(disposing);
        }

        protected virtual void AttachInterfaces()
        {
        }

        protected virtual void CreateSink()
        {
        }

        protected virtual void DetachSink()
        {
        }

        private static Type FindClass(Guid clsid)
        {
            lock (Registry)
            {
                Type type;
                if (!Registry.TryGetValue(clsid, out type))
                {
                    type = AppDomain.CurrentDomain.GetAssemblies().SelectMany(ExportedTypes).First(t => t.IsClass && t.IsDefined(typeof(GuidAttribute), false) && t.GUID == clsid);
                    Registry[clsid] = type;
                }
                return type;
            }
        }

        private static IEnumerable<Type> ExportedTypes(Assembly assembly)
        {
            try
            {
                return assembly.GetExportedTypes();
            }
            catch (Exception)
            {
                return Type.EmptyTypes; // dynamic, or with a dependency that can't load: no control there
            }
        }

        protected static Color GetColorFromOleColor(uint color)
        {
            return ColorTranslator.FromOle((int)color);
        }

        protected static uint GetOleColorFromColor(Color color)
        {
            return (uint)ColorTranslator.ToOle(color);
        }

        protected static Font GetFontFromIFont(object font)
        {
            return font == null ? null : OleFont.ToFont((StdFont)font);
        }

        protected static object GetIFontFromFont(Font font)
        {
            return font == null ? null : new OleFont(font);
        }

        protected static Image GetPictureFromIPicture(object picture)
        {
            return picture == null ? null : OlePicture.Find(((StdPicture)picture).Handle);
        }

        protected static object GetIPictureFromPicture(Image image)
        {
            return image == null ? null : new OlePicture(image);
        }

        [AttributeUsage(AttributeTargets.Class)]
        public sealed class ClsidAttribute : Attribute
        {
            public ClsidAttribute(string clsid)
            {
                Value = clsid;
            }

            public string Value { get; }
        }

        public enum ActiveXInvokeKind
        {
            MethodInvoke,
            PropertyGet,
            PropertySet
        }

        public class InvalidActiveXStateException : Exception
        {
            public InvalidActiveXStateException(string name, ActiveXInvokeKind kind)
                : base(kind + " of " + name + " needs the ActiveX control, which does not exist yet.")
            {
            }
        }

        /// <summary>Advises a sink on the source's connection point for one event interface.</summary>
        public class ConnectionPointCookie
        {
            private UCOMIConnectionPoint point;
            private int cookie;

            public ConnectionPointCookie(object source, object sink, Type eventInterface)
            {
                Guid iid = eventInterface.GUID;
                ((UCOMIConnectionPointContainer)source).FindConnectionPoint(ref iid, out point);
                point.Advise(sink, out cookie);
            }

            public void Disconnect()
            {
                if (point == null) return;
                point.Unadvise(cookie);
                point = null;
            }
        }
    }
}
